''' <summary>
''' Builds a per-period turnover KPI grid for the team in g_tem_num. The load handler fills the
''' team's period status, ongoing jobs and performance ratings into one DataSet. It then walks the
''' status rows in period order to build a second, display-only table with one row per period: job
''' counts by size, turnover, per-period and yearly averages, a benchmark fixed at period 4, and
''' each later year's multiple of that benchmark. That table is bound through Bindingsource_Ad. A
''' menu handler sets a shared mode string and reopens the financial performance form.
''' </summary>
Public Class EiFrmTemKPIDTur

    Private Sub EiFrmTemKPIDTur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Rebind_Grids_On_New_List(Me)
        Dim dstsf As New DataSet
        Dim dstsfkpi As New DataSet
        ' Kept across loop passes: it is set only on the period 4 row, so later periods compare
        ' against it. If there is no period 4 row, it stays 0 and no multiple is shown.
        Dim benchmark_turnover As Single
        Dim datadapt As OleDb.OleDbDataAdapter
        Dim command_string As String = ""
        Dim dsrow_kpi As DataRow
        Dim query_string As String
        Dim dsrow As DataRow
        Dim sel_tpr() As DataRow
        Dim tpr_multiple As Single
        Dim avg_turnover_per_period As Single
        Dim avg_turnover_per_year As Single

        Dim selected_joplist() As DataRow
        ' Four slots: index 0 is the total for the period, and indexes 1 to 3 are counts keyed
        ' directly by joo_sizeid.
        Dim job_range() As Integer = New Integer(3) {}


        Try

            ' The period join supplies status and year-quarter labels. tsf_per > 0 also keeps
            ' period 0 out of the later division by tsf_per. The ordering lets period 4 set the
            ' benchmark before periods 5 onward use it.
            command_string = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per" & _
                " where tem_num = ? and tsf.tsf_per > 0 and per.per_per = tsf.tsf_per" & _
                " order by tsf.tsf_per"
            datadapt = New OleDb.OleDbDataAdapter(command_string, Connection)
            datadapt.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            ' All three queries fill the same DataSet under separate table names, which the loop
            ' below then filters in memory.
            datadapt.Fill(dstsf, "teams_status")

            command_string = "select toj.*,        joo.joo_sizeid" & _
                " from teams_ongoing_jobs as toj, jobs_on_offer as joo" & _
                " where toj.tem_num = ?" & _
                " and joo.joo_jobnum = toj.joo_jobnum"
            datadapt = New OleDb.OleDbDataAdapter(command_string, Connection)
            datadapt.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            datadapt.Fill(dstsf, "teams_ongoing_jobs")

            command_string = "Select * from teams_performance_ratings" & _
                " where tem_num = ?"
            datadapt = New OleDb.OleDbDataAdapter(command_string, Connection)
            datadapt.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            datadapt.Fill(dstsf, "teams_performance_ratings")

        Catch ex As Exception
            ' Any failure in the three fills ends the load before the grid is built, and the form
            ' is closed.
            query_string = "Failed filling of the datastore in EiFrmTemKPIDTur/EiFrmTemKPIDTur_Load" & _
            " due to :-" & g_crlf_twice & ex.Message
            MsgBox(query_string)
            Me.Close()
            Exit Sub
        End Try

        ' Every display column except tsf_per is text, so figures are stored already formatted.
        ' The empty defaults leave cells blank in periods where a figure does not apply.
        Dim table_temKPIs As DataTable = dstsfkpi.Tables.Add("kpidturnover")
        Dim column_temKPIs As DataColumn

        column_temKPIs = table_temKPIs.Columns.Add("tsf_per", GetType(Integer))
        column_temKPIs.DefaultValue = 0
        column_temKPIs = table_temKPIs.Columns.Add("per_status", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("per_yearqtr", GetType(String))
        column_temKPIs.DefaultValue = ""

        column_temKPIs = table_temKPIs.Columns.Add("ad_largejp", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_mediumjp", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_smalljp", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_totaljp", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_turnoverinperiod", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_cumulturnover", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_avgturnovereachperiod", GetType(String))
        column_temKPIs.DefaultValue = ""

        column_temKPIs = table_temKPIs.Columns.Add("ad_avgturnovereachyear", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_benchmark", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_multofbenchmark", GetType(String))
        column_temKPIs.DefaultValue = ""
        column_temKPIs = table_temKPIs.Columns.Add("ad_kpiweighting", GetType(String))
        column_temKPIs.DefaultValue = ""

        For Each dsrow_status As DataRow In dstsf.Tables("teams_status").Rows

            ' Counts are reset for each period because job_range is reused across iterations.
            Array.Clear(job_range, 0, job_range.Length)
            dsrow_kpi = table_temKPIs.NewRow

            dsrow_kpi("tsf_per") = dsrow_status.Item("tsf_per")
            dsrow_kpi("per_status") = dsrow_status.Item("per_status")
            dsrow_kpi("per_yearqtr") = dsrow_status.Item("per_yearqtr")

            'Finding out how many jobs were progressed in the period
            '0 = all jobs progressed in the period.
            '>0 are the jobs progressed in the period, dependent on their size.
            query_string = "toj_per = " & dsrow_status.Item("tsf_per")
            selected_joplist = dstsf.Tables("teams_ongoing_jobs").Select( _
            query_string, "joo_sizeid asc")
            For Each temrow As DataRow In selected_joplist

                'obtaining the job numbers for each size
                job_range(0) = job_range(0) + 1
                ' As an example, two size-1 jobs and one size-3 job in a period give job_range =
                ' {3, 2, 0, 1}. That shows as large 2, medium 0, small 1 and total 3.
                job_range(temrow.Item("joo_sizeid")) = job_range(temrow.Item("joo_sizeid")) + 1


            Next

            dsrow_kpi("ad_largejp") = Format(job_range(1), "##0")
            dsrow_kpi("ad_mediumjp") = Format(job_range(2), "##0")
            dsrow_kpi("ad_smalljp") = Format(job_range(3), "##0")
            dsrow_kpi("ad_totaljp") = Format(job_range(0), "##0")

            dsrow_kpi("ad_turnoverinperiod") = Format(dsrow_status.Item("tsf_meaval"), "###,##0")
            dsrow_kpi("ad_cumulturnover") = Format(dsrow_status.Item("tsf_cumulturnover"), "###,##0")

            ' The average per period is the cumulative turnover divided by the period number. For
            ' example, 120,000 at period 4 gives 30,000 per period and 120,000 per year.
            avg_turnover_per_period = Math.Round(dsrow_status.Item("tsf_cumulturnover") / dsrow_status.Item("tsf_per"), 0)
            dsrow_kpi("ad_avgturnovereachperiod") = Format(avg_turnover_per_period, "###,##0")
            ' The yearly figure is four times the already rounded per-period value. For example,
            ' 100,001 at period 3 gives 33,334 per period, so 133,336 per year.
            avg_turnover_per_year = avg_turnover_per_period * 4

            If dsrow_status.Item("tsf_per") = 4 Then
                benchmark_turnover = avg_turnover_per_year
            End If

            ' Yearly averages are shown only once at least four periods exist.
            If dsrow_status.Item("tsf_per") >= 4 Then
                dsrow_kpi("ad_avgturnovereachyear") = Format(avg_turnover_per_year, "###,##0")
            End If

            query_string = ""

            If dsrow_status.Item("tsf_per") = 4 Then
                dsrow_kpi("ad_benchmark") = "YES"
            End If

            ' The multiple is the yearly change relative to the benchmark's size, plus 1. A
            ' benchmark of 120,000 and a year of 150,000 give 30,000 / 120,000 + 1 = 1.2500.
            ' Math.Abs keeps the direction right for a negative benchmark: -100,000 to -50,000
            ' gives 1.5. A zero benchmark is skipped, which avoids dividing by zero.
            If dsrow_status.Item("tsf_per") >= 5 And benchmark_turnover <> 0 Then
                tpr_multiple = ((avg_turnover_per_year - benchmark_turnover) / Math.Abs(benchmark_turnover)) + 1
                dsrow_kpi("ad_multofbenchmark") = Format(tpr_multiple, "##0.0000")
            End If

            If dsrow_status.Item("tsf_per") >= 4 Then
                ' Each period from 4 on needs a ratings row whose tpr_baseper matches it. Only the
                ' first match is read.
                query_string = "tpr_baseper = " & dsrow_status.Item("tsf_per")
                sel_tpr = dstsf.Tables("teams_performance_ratings").Select(query_string)
                dsrow = sel_tpr(0)
                dsrow_kpi("ad_kpiweighting") = Format(dsrow.Item("tpr_turnover"), "###,##0")
            End If

            table_temKPIs.Rows.Add(dsrow_kpi)

        Next

        ' The grid shows the derived table, not the raw status rows. Column names set on the table
        ' are the names used to style DGV_Results below.
        Bindingsource_Ad.DataSource = dstsfkpi
        Bindingsource_Ad.DataMember = "kpidturnover"

        ' Header alignment follows the content: counts and the benchmark flag are centred, while
        ' money and ratio columns are right-aligned.
        DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        DGV_Results.Columns("ad_largejp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_mediumjp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_smalljp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_totaljp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        DGV_Results.Columns("ad_turnoverinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_cumulturnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_avgturnovereachperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_avgturnovereachyear").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Results.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_multofbenchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        lbl_usage.Text = "The turnover of the company can be increased by growing the business. This involves" & _
        " identifying a larger share of the new work in the market, expanding the company’s infrastructure (capital base) to support" & _
        " more work, competitive bidding to win more jobs, and then progressing and completing jobs as quickly as possible."

    End Sub

    ''' <summary>
    ''' Opens the financial performance analysis in operational mode.
    ''' </summary>
    Private Sub Mnu_Further_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click

        'Mode set here and used by :- EiFrmTemAnaFinPerf
        g_mode_string(1, 1) = "OPERATIONAL"

        ' With the default form instance, closing it and setting it to Nothing means Show creates
        ' a fresh instance. That instance then reads the mode string set just above.
        EiFrmTemAnaFinPerf.Close()
        EiFrmTemAnaFinPerf = Nothing
        EiFrmTemAnaFinPerf.Show()

    End Sub
End Class
