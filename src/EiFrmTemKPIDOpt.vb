Public Class EiFrmTemKPIDOpt

    Private Sub EiFrmTemKPIDOpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim ls_str As String
        Dim lr_newrow As DataRow
        Dim lr_row As DataRow
        Dim lr_perrow As DataRow
        Dim lr_ratingrow As DataRow()
        Dim lds_ds As New DataSet
        Dim lds_temp As New DataSet
        Dim la_adp As OleDb.OleDbDataAdapter
        Dim la_adp1 As OleDb.OleDbDataAdapter
        Dim lt_ad As DataTable
        Dim lc_col As DataColumn
        Dim ll_opturnoverratio As Single   '"The ratio of operating profit to turnover; a measure of how profitable the company is after considering operating factors."
        Dim ll_cumulopturnoverratio As Single
        Dim ll_benchmarklevel As Single
        Dim ll_multofbmark As Single

        Try

            'retrieval of datasets.
            ls_str = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per where tem_num = ? and tsf.tsf_per > 0 and per.per_per = tsf.tsf_per order by tsf.tsf_per"
            la_adp1 = New OleDb.OleDbDataAdapter(ls_str, Connection)
            la_adp1.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            la_adp1.Fill(lds_ds, "teams_status")


            ls_str = "Select * from teams_performance_ratings where tem_num = ?"
            la_adp = New OleDb.OleDbDataAdapter(ls_str, Connection)
            la_adp.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            la_adp.Fill(lds_ds, "teams_performance_ratings")

        Catch ex As Exception
            ' On a failed load the form closes before any grid table is built.
            ls_str = "Failed filling of the datastore in EiFrmTemKPIDOpt/EiFrmTemKPIDOpt_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(ls_str)
            Me.Close()
            Exit Sub
        End Try

        ' Every shown value is stored as preformatted text. The "" defaults leave the benchmark
        ' and multiple cells blank for periods before 4 and 5.
        lt_ad = lds_temp.Tables.Add("kpidopt")

        lc_col = lt_ad.Columns.Add("tsf_per", GetType(Integer)) : lc_col.DefaultValue = 0
        lc_col = lt_ad.Columns.Add("per_status", GetType(String)) : lc_col.DefaultValue = ""
        lc_col = lt_ad.Columns.Add("per_yearqtr", GetType(String)) : lc_col.DefaultValue = ""

        lc_col = lt_ad.Columns.Add("ad_opinperiod", GetType(String)) : lc_col.DefaultValue = ""
        lc_col = lt_ad.Columns.Add("ad_turnoverinperiod", GetType(String)) : lc_col.DefaultValue = ""
        lc_col = lt_ad.Columns.Add("ad_opperturnoverinperiod", GetType(String)) : lc_col.DefaultValue = ""

        lc_col = lt_ad.Columns.Add("ad_cumulop", GetType(String)) : lc_col.DefaultValue = ""
        lc_col = lt_ad.Columns.Add("ad_cumulturnover", GetType(String)) : lc_col.DefaultValue = ""
        lc_col = lt_ad.Columns.Add("ad_cumulopperturnover", GetType(String)) : lc_col.DefaultValue = ""
        lc_col = lt_ad.Columns.Add("ad_cumulopturnoverratio", GetType(String)) : lc_col.DefaultValue = ""

        lc_col = lt_ad.Columns.Add("ad_benchmark", GetType(String)) : lc_col.DefaultValue = ""
        lc_col = lt_ad.Columns.Add("ad_multofbenchmark", GetType(String)) : lc_col.DefaultValue = ""

        lc_col = lt_ad.Columns.Add("ad_kpiweighting", GetType(String)) : lc_col.DefaultValue = ""

        For Each lr_row In lds_ds.Tables("teams_status").Rows
            lr_newrow = lt_ad.NewRow                                                                    'MODEL GENERATED ROW VALUES-------

            lr_newrow("tsf_per") = lr_row("tsf_per")                                                    'The period.
            lr_newrow("per_status") = lr_row("per_status")
            lr_newrow("per_yearqtr") = lr_row("per_yearqtr")
            ' "###,##0" rounds to whole units with thousands separators, e.g. 1234567 shows as
            ' 1,234,567.
            lr_newrow("ad_opinperiod") = Format(lr_row("tsf_opnit"), "###,##0")                              'the operating profit in the period.
            lr_newrow("ad_turnoverinperiod") = Format(lr_row("tsf_meaval"), "###,##0")                       'the turnover in the period.
            ll_opturnoverratio = 0.0
            ' The per-period figure is kept as a percentage, e.g. 12,000 / 240,000 * 100 = 5.00 %.
            ' Zero turnover leaves it at 0.
            If (lr_row("tsf_meaval") <> 0) Then ll_opturnoverratio = (lr_row("tsf_opnit") / lr_row("tsf_meaval")) * 100
            lr_newrow("ad_opperturnoverinperiod") = Format(ll_opturnoverratio, "##0.00 \%")        'the operating profit as a percentage of the turnover in the period.

            lr_newrow("ad_cumulop") = Format(lr_row("tsf_cumulop"), "###,##0")                       'the cumulative operating profit to date.
            lr_newrow("ad_cumulturnover") = Format(lr_row("tsf_cumulturnover"), "###,##0")                   'the cumulative turnover to date.
            ll_cumulopturnoverratio = 0.0
            ' The cumulative figure is kept as a fraction, because the benchmark and the multiple
            ' are worked from it. It is scaled to a percentage only for display.
            If (lr_row("tsf_cumulturnover") <> 0) Then ll_cumulopturnoverratio = (lr_row("tsf_cumulop") / lr_row("tsf_cumulturnover"))
            lr_newrow("ad_cumulopperturnover") = Format(ll_cumulopturnoverratio * 100, "##0.00 \%")  'the operating profit as a percentage of the turnover.
            ' The benchmark is only picked up on the period 4 row, so it depends on the query's
            ' order by tsf_per to be set before any period 5 row. With no period 4 row it stays 0.
            If lr_row("tsf_per") = 4 Then                                                               'Store the benchmark level at this point.
                ll_benchmarklevel = ll_cumulopturnoverratio
            End If
            lr_newrow("ad_cumulopturnoverratio") = Format(ll_cumulopturnoverratio, "0.0000")         'the operating profit as a fraction of the turnover.

            If lr_row("tsf_per") = 4 Then lr_newrow("ad_benchmark") = "YES"                             'The benchmark position at the end of period 4
            If lr_row("tsf_per") >= 5 And ll_benchmarklevel <> 0 Then                                   'the multiple of the benchmark KPI.
                ' Multiple = (ratio - benchmark) / |benchmark| + 1, so the benchmark itself scores
                ' 1. With a benchmark of 0.0500 and a ratio of 0.0600, (0.01 / 0.05) + 1 = 1.2000.
                ' Abs keeps a rise as a rise when the benchmark is negative: -0.05 to -0.02 gives
                ' 1.6000. A zero benchmark leaves the multiple blank.
                ll_multofbmark = (ll_cumulopturnoverratio - ll_benchmarklevel) / System.Math.Abs(ll_benchmarklevel) + 1
                lr_newrow("ad_multofbenchmark") = Format(ll_multofbmark, "##0.0000")
            End If

            'included element for per >= 4
            If lr_row("tsf_per") >= 4 Then 'This element works as period 4 has a position weightings
                ls_str = "tpr_baseper = " & lr_row("tsf_per")

                ' Each row from period 4 on needs a rating row with the same tpr_baseper. An empty
                ' result makes lr_ratingrow(0) throw, and this part is outside the Try.
                lr_ratingrow = lds_ds.Tables("teams_performance_ratings").Select(ls_str)
                lr_perrow = lr_ratingrow(0)

                lr_newrow("ad_kpiweighting") = Format(lr_perrow("tpr_opturnover"), "###,##0") 'found in the teams_performance_ratings table.

            End If

            lt_ad.Rows.Add(lr_newrow)

        Next

        Bindingsource_Ad.DataSource = lds_temp
        Bindingsource_Ad.DataMember = "kpidopt"

        DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        DGV_Results.Columns("ad_opinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_turnoverinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_opperturnoverinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Results.Columns("ad_cumulop").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_cumulturnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_cumulopperturnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_cumulopturnoverratio").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Results.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_multofbenchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        lbl_usage.Text = "The operating profitability of the company can be improved by better job management, and more efficient management of the overhead departments."

    End Sub

    Private Sub Mnu_Further_Information_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click
        g_mode_string(1, 1) = "OPERATIONAL"

        EiFrmTemAnaFinPerf.Close()
        EiFrmTemAnaFinPerf = Nothing
        EiFrmTemAnaFinPerf.Show()

    End Sub

End Class
