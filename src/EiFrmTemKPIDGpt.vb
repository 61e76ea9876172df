' Loads one team's per-period status rows and performance ratings, then builds an in-memory table
' of preformatted strings: gross profit, turnover and their ratio, both per period and cumulative,
' a benchmark ratio taken from period 4, multiples of that benchmark for later periods, and the
' gross profit to turnover rating. The table is bound to the results grid through
' Bindingsource_Ad, and then the header alignments and the usage text are set. The menu handler
' sets a mode value, then closes and reshows another form.
Imports System.Data.OleDb

Public Class EiFrmTemKPIDGpt

    Private Sub EiFrmTemKPIDGpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim l_ds As New DataSet
        Dim l_dataAdapter As OleDbDataAdapter
        Dim l_cmd As OleDbCommand
        ' Reused for each SQL text, the error message and the row filter expression.
        Dim l_com As String

        Dim l_dst As New DataSet
        Dim l_dta_tem As DataTable
        Dim l_cla_dc As DataColumn

        Dim row As DataRow

        Dim l_tsf_datarow As DataRow

        Dim l_cumulturnover As Single
        ' Declared outside the loop, so the period 4 value persists into later rows; if no period
        ' 4 row exists it stays 0 and no multiples are shown.
        Dim l_benchmark_ratio As Single
        Dim l_tpr_datarow As DataRow
        Dim l_tpr_datarows() As DataRow
        Dim l_temp As Single

        Try

            ' Rows are ordered by period so that the period 4 benchmark is captured before any
            ' period 5+ row reads it; tsf_per > 0 excludes period 0.
            l_com = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per" _
              & " where tem_num = ? and tsf.tsf_per > 0 and per.per_per = tsf.tsf_per" _
              & " order by tsf.tsf_per"

            l_cmd = New OleDbCommand(l_com, Connection)
            ' OleDb binds ? placeholders by position, not by name, so parameters must be added in
            ' placeholder order.
            l_cmd.Parameters.AddWithValue("@tem_num", g_tem_num)
            l_dataAdapter = New OleDbDataAdapter(l_cmd)

            l_dataAdapter.Fill(l_ds, "teams_status")

            l_com = "Select * from teams_performance_ratings where tem_num = ?"

            l_cmd = New OleDbCommand(l_com, Connection)
            l_cmd.Parameters.AddWithValue("@tem_num", g_tem_num)
            l_dataAdapter = New OleDbDataAdapter(l_cmd)

            ' Both tables share one DataSet, and the loop below filters the ratings table in
            ' memory rather than querying per row.
            l_dataAdapter.Fill(l_ds, "teams_performance_ratings")


        Catch ex As Exception
            l_com = "Failed filling of the datastore in EiFrmTemKPIDGpt/EiFrmTemKPIDGpt_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(l_com)
            Me.Close()
            ' Exit stops the grid from being built from partially filled tables.
            Exit Sub
        End Try

        ' Populate the dataset table
        l_dta_tem = l_dst.Tables.Add("kpidgpt")

        l_cla_dc = l_dta_tem.Columns.Add("tsf_per", GetType(Integer))
        l_cla_dc.DefaultValue = 0
        l_cla_dc = l_dta_tem.Columns.Add("per_status", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("per_yearqtr", GetType(String))
        l_cla_dc.DefaultValue = ""

        ' The ad_ columns are strings because each value is formatted for display before it is
        ' stored.
        l_cla_dc = l_dta_tem.Columns.Add("ad_gpinperiod", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_turnoverinperiod", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_gpperturnoverinperiod", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_cumulgp", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_cumulturnover", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_cumulgpperturnover", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_cumulgpturnoverratio", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_benchmark", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_multofbenchmark", GetType(String))
        l_cla_dc.DefaultValue = ""
        l_cla_dc = l_dta_tem.Columns.Add("ad_kpiweighting", GetType(String))
        l_cla_dc.DefaultValue = ""

        For Each l_tsf_datarow In l_ds.Tables("teams_status").Rows

            row = l_dta_tem.NewRow()

            row("tsf_per") = l_tsf_datarow("tsf_per")
            row("per_status") = l_tsf_datarow("per_status")
            row("per_yearqtr") = l_tsf_datarow("per_yearqtr")
            row("ad_gpinperiod") = Format(l_tsf_datarow("tsf_gp"), "###,##0")
            row("ad_turnoverinperiod") = Format(l_tsf_datarow("tsf_meaval"), "###,##0")
            ' Calculate gross profit as a percentage of turnover in the period and to date
            l_temp = 0
            ' Zero turnover leaves the ratio at 0 instead of dividing by zero; e.g. gp 25,000 over
            ' turnover 100,000 gives 25.00 %.
            If l_tsf_datarow("tsf_meaval") <> 0 Then
                l_temp = (l_tsf_datarow("tsf_gp") / l_tsf_datarow("tsf_meaval")) * 100
            End If
            ' The backslash makes % a literal character, so Format does not scale by 100; that is
            ' why the value is multiplied by 100 explicitly.
            row("ad_gpperturnoverinperiod") = Format(l_temp, "##0.00 \%")
            row("ad_cumulgp") = Format(l_tsf_datarow("tsf_cumulgp"), "###,##0")
            row("ad_cumulturnover") = Format(l_tsf_datarow("tsf_cumulturnover"), "###,##0")
            l_cumulturnover = 0
            If l_tsf_datarow("tsf_cumulturnover") <> 0 Then
                ' Kept as an unscaled fraction because it is also reused as the benchmark and
                ' shown in the 0.0000 ratio column.
                l_cumulturnover = l_tsf_datarow("tsf_cumulgp") / l_tsf_datarow("tsf_cumulturnover")
            End If
            row("ad_cumulgpperturnover") = Format(l_cumulturnover * 100, "##0.00 \%")

            If l_tsf_datarow("tsf_per") = 4 Then
                l_benchmark_ratio = l_cumulturnover
            End If

            row("ad_cumulgpturnoverratio") = Format(l_cumulturnover, "0.0000")

            'display YES on the row of the datagridview in which the benchmark was set
            ' and display multiples of the benchmark on the appropriate rows.
            If l_tsf_datarow("tsf_per") = 4 Then
                row("ad_benchmark") = "YES"
            End If

            If l_tsf_datarow("tsf_per") >= 5 Then
                If l_benchmark_ratio <> 0 Then
                    ' Relative change plus one: benchmark 0.20 and cumulative 0.25 give
                    ' (0.05/0.20)+1 = 1.25. Abs keeps the direction right for a negative
                    ' benchmark: -0.10 and -0.05 give 1.5.
                    l_temp = ((l_cumulturnover - l_benchmark_ratio) / Math.Abs(l_benchmark_ratio)) + 1
                    row("ad_multofbenchmark") = Format(l_temp, "##0.0000")
                End If
            End If

            'Add teams_performance_ratings to the data grid view for the kpis to yield the
            'remaining column
            ' For the current row, get the performance rating for the gross profit to
            ' turnover kpi, making sure that it exists
            If l_tsf_datarow("tsf_per") >= 4 Then
                ' Builds a DataTable.Select filter expression from the numeric period; only
                ' ratings for period 4 onwards are looked up.
                l_com = "tpr_baseper = " & l_tsf_datarow("tsf_per")

                l_tpr_datarows = l_ds.Tables("teams_performance_ratings").Select(l_com)
                ' With no match the column keeps its "" default; with several matches only the
                ' first is used.
                If l_tpr_datarows.Length > 0 Then
                    l_tpr_datarow = l_tpr_datarows(0)
                    row("ad_kpiweighting") = Format(l_tpr_datarow("tpr_gpturnover"), "###,##0")
                End If
            End If
            l_dta_tem.Rows.Add(row)
        Next

        ' Binding by DataSet plus DataMember exposes the kpidgpt table to the grid.
        Me.Bindingsource_Ad.DataSource = l_dst
        Me.Bindingsource_Ad.DataMember = "kpidgpt"


        ' Set alignment for the column headings
        Me.DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results.Columns("ad_gpinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_turnoverinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_gpperturnoverinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_cumulgp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_cumulturnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_cumulgpperturnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_cumulgpturnoverratio").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results.Columns("ad_multofbenchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.lbl_usage.Text = "The profitability of jobs progressed is based directly upon the level of margin in" _
        & " the original bids submitted, but this can be improved further in many ways, including employing the most" _
        & " suitable project managers to improve labour productivity, appropriate labour allocation when" _
        & " progressing jobs, completing jobs early to to earn a bonus from the client, and reducing job costs," _
        & " such as by targeted investments and developing an effective risk management policy."

    End Sub

    Private Sub Mnu_Further_Information_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click
        ' Set before the other form is recreated and shown.
        g_mode_string(1, 1) = "OPERATIONAL"
        EiFrmTemAnaFinPerf.Close()
        ' Clearing the default form instance makes the next reference create a new instance, so
        ' Show displays a freshly loaded form.
        EiFrmTemAnaFinPerf = Nothing
        EiFrmTemAnaFinPerf.Show()
    End Sub
End Class
