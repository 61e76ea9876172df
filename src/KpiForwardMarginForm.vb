''' <summary>
''' Builds a per-period table of a team's forward margin, bidding results and benchmark figures, and
''' shows it in a grid. On load it reads four tables for the team in g_tem_num into one DataSet. It
''' then walks the team's status rows in period order, summarises the jobs logged for the previous
''' period, derives the margin figures, and writes them as formatted text into a separate working
''' table. That table is bound to the grid before the header alignments are set. The period 4
''' benchmark is carried across loop passes, so later periods rely on the rows arriving sorted by
''' tsf_per.
''' </summary>
Public Class EiFrmTemKPIDFm

    Private Sub KpiForwardMarginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        Dim ds_initial As New DataSet
        Dim ds_working As New DataSet
        Dim dtb_tableadd As DataTable
        Dim dtc_columnadd As DataColumn
        Dim drw_data As DataRow
        Dim drw_mod As DataRow
        Dim drw_joblog As DataRow
        Dim drw_job As DataRow
        Dim drw_performance As DataRow
        Dim str_sqlexp As String
        Dim ada_team As OleDb.OleDbDataAdapter
        Dim ada_jobs As OleDb.OleDbDataAdapter
        Dim ada_joblogs As OleDb.OleDbDataAdapter
        Dim ada_performance As OleDb.OleDbDataAdapter
        Dim drw_joblogsselected() As DataRow
        Dim drw_jobsselected() As DataRow
        Dim drw_performanceselected() As DataRow
        Dim sng_value1 As Single
        Dim sng_value2 As Single
        Dim sng_value3 As Single
        Dim sng_value4 As Single
        Dim int_countjobwon(2) As Integer
        Dim exc_error As Exception
        Dim sng_benchmark As Single

        Try
            ' All four reads fill the same DataSet, so later Select calls can look up jobs, job
            ' logs and ratings in memory instead of querying again.
            str_sqlexp = "Select * from jobs_on_offer order by joo_jobnum"
            ada_jobs = New OleDb.OleDbDataAdapter(str_sqlexp, Connection)
            ada_jobs.Fill(ds_initial, "jobs_on_offer")
            str_sqlexp = "Select * from teams_jobs_identified where tem_num = ? and (tji_status = 'PROCUREMENT_UNSUCCESSFUL' or  tji_status = 'IN_PROGRESS' or  tji_status = 'COMPLETED')" & " order by joo_jobnum"
            ada_joblogs = New OleDb.OleDbDataAdapter(str_sqlexp, Connection)
            ' OleDb matches "?" placeholders by position, so each query gets exactly one parameter
            ' value, the team number.
            ada_joblogs.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            ada_joblogs.Fill(ds_initial, "teams_jobs_identified")
            ' Joins each status row to its period row and leaves out period 0; the order by
            ' tsf_per is what lets the benchmark be set before it is used.
            str_sqlexp = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per where tem_num = ? and tsf.tsf_per > 0 and per.per_per = tsf.tsf_per order by tsf.tsf_per"
            ada_team = New OleDb.OleDbDataAdapter(str_sqlexp, Connection)
            ada_team.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            ada_team.Fill(ds_initial, "teams_status")
            str_sqlexp = "Select * from teams_performance_ratings where tem_num = ?"
            ada_performance = New OleDb.OleDbDataAdapter(str_sqlexp, Connection)
            ada_performance.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            ada_performance.Fill(ds_initial, "teams_performance_ratings")
        Catch exc_error
            ' Any failure while reading shows the message and closes the form, so no half-filled
            ' grid is ever built.
            str_sqlexp = "Failed filling of the datastore in KpiForwardMarginForm/KpiForwardMarginForm_Load due to :-" & g_crlf_twice & exc_error.Message
            MsgBox(str_sqlexp)
            Me.Close()
            Exit Sub
        End Try

        'create the table structure for the working collection in text
        dtb_tableadd = ds_working.Tables.Add("kpidfm")
        ' teams_status (current items) and period
        dtc_columnadd = dtb_tableadd.Columns.Add("tsf_per", GetType(Integer))
        ' Every column has a default, so a new row shows 0 or blank text where no value is
        ' assigned, such as the benchmark columns before period 4.
        dtc_columnadd.DefaultValue = 0
        dtc_columnadd = dtb_tableadd.Columns.Add("per_status", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("per_yearqtr", GetType(String))
        dtc_columnadd.DefaultValue = ""
        'teams_jobs_identified
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_initfmpriorbidding", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_numjobsbidfor", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_numjobswon", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_biddingsuccess", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_margininwrkwonduringbidding", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_fmafterbidding", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_marginwrkprogressedinperiod", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_fmendperiod", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_benchmark", GetType(String))
        dtc_columnadd.DefaultValue = ""
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_multofbenchmark", GetType(String))
        dtc_columnadd.DefaultValue = ""
        'teams_performance_ratings
        dtc_columnadd = dtb_tableadd.Columns.Add("ad_kpiweighting", GetType(String))
        dtc_columnadd.DefaultValue = ""

        'process the data in the intial collection to the working collection and use the text values in working
        For Each drw_data In ds_initial.Tables("teams_status").Rows
            ' table variables
            Array.Clear(int_countjobwon, 0, int_countjobwon.Length)
            ' set a row with default values and place it in the table list
            drw_mod = dtb_tableadd.NewRow
            ' assign values to the table variables in the row
            drw_mod("tsf_per") = drw_data("tsf_per")
            drw_mod("per_status") = drw_data("per_status")
            drw_mod("per_yearqtr") = drw_data("per_yearqtr")
            ' The working columns are all String, so each figure is stored already formatted; for
            ' example 1234567 becomes "1,234,567".
            drw_mod("ad_initfmpriorbidding") = Format(drw_data("tsf_initfwdmrg"), "###,##0")
            ' establish the profit of the job taken and the total profit of he jobs won
            str_sqlexp = "tji_per = " & drw_data("tsf_per") - 1
            drw_joblogsselected = ds_initial.Tables("teams_jobs_identified").Select(str_sqlexp, "joo_jobnum asc")
            sng_value4 = 0
            For Each drw_joblog In drw_joblogsselected
                str_sqlexp = "joo_jobnum = " & drw_joblog("joo_jobnum")
                drw_jobsselected = ds_initial.Tables("jobs_on_offer").Select(str_sqlexp)
                ' The code expects every logged job number to have a matching row in jobs_on_offer
                ' and takes the first match.
                drw_job = drw_jobsselected(0)
                ' Every selected log counts as a bid, and any status other than
                ' PROCUREMENT_UNSUCCESSFUL counts as a win. The win adds bid minus cost to the
                ' margin; for example, a bid of 120,000 on a cost of 100,000 adds 20,000.
                int_countjobwon(1) = int_countjobwon(1) + 1
                If drw_joblog("tji_status") <> "PROCUREMENT_UNSUCCESSFUL" Then
                    int_countjobwon(2) = int_countjobwon(2) + 1
                    sng_value4 = sng_value4 + drw_joblog("tji_bid") - drw_job("joo_sensebidcost")
                End If
            Next
            'process the details into the working collection
            ' No. of jobs bidfor
            drw_mod("ad_numjobsbidfor") = Format(int_countjobwon(1), "##0")
            ' No. of jobs won
            drw_mod("ad_numjobswon") = Format(int_countjobwon(2), "##0")
            ' bid success
            sng_value1 = 0
            If Not int_countjobwon(1) = 0 Then
                ' With no bids the rate stays 0, which avoids a division by zero. Three wins from
                ' four bids gives 75, shown as "75 %" because the escaped percent sign does not
                ' scale the value.
                sng_value1 = Math.Round(int_countjobwon(2) / int_countjobwon(1) * 100, 0)
            End If
            drw_mod("ad_biddingsuccess") = Format(sng_value1, "##0 \%")
            ' margin in the work won during bidding
            drw_mod("ad_margininwrkwonduringbidding") = Format(sng_value4, "###,##0")
            'forward margin after bidding
            sng_value3 = drw_data("tsf_initfwdmrg") + sng_value4
            drw_mod("ad_fmafterbidding") = Format(sng_value3, "###,##0")
            ' margin of work progressed in the period
            sng_value1 = Math.Abs(drw_data("tsf_fwdmrg") - sng_value3)
            drw_mod("ad_marginwrkprogressedinperiod") = Format(sng_value1, "###,##0")
            'forward margin at the end of the period
            drw_mod("ad_fmendperiod") = Format(drw_data("tsf_fwdmrg"), "###,##0")
            ' benchmark multiple
            sng_value2 = drw_data("tsf_fwdmrg")
            ' The end margin of period 4 becomes the benchmark. sng_benchmark is declared outside
            ' the loop, so it keeps this value for every later period.
            If drw_data("tsf_per") = 4 Then
                ' benchmark
                sng_benchmark = drw_data("tsf_fwdmrg")
                drw_mod("ad_benchmark") = "YES"
            End If
            If drw_data("tsf_per") >= 5 And sng_benchmark <> 0 Then
                ' The multiple uses the benchmark's absolute value so that improvement reads above
                ' 1 even when the benchmark is negative. With a benchmark of 400,000 and a value
                ' of 600,000 the result is 1.5. With a benchmark of -200,000 and a value of
                ' -100,000 it is also 1.5.
                sng_value1 = (sng_value2 - sng_benchmark) / Math.Abs(sng_benchmark) + 1
                drw_mod("ad_multofbenchmark") = Format(sng_value1, "##0.0000")
            End If
            ' kpi for current period
            If drw_data("tsf_per") >= 4 Then
                ' Ratings are keyed by tpr_baseper, and a rating row is expected to exist for each
                ' period from 4 on.
                str_sqlexp = "tpr_baseper = " & drw_data("tsf_per")
                drw_performanceselected = ds_initial.Tables("teams_performance_ratings").Select(str_sqlexp)
                drw_performance = drw_performanceselected(0)
                drw_mod("ad_kpiweighting") = Format(drw_performance("tpr_fwdmrg"), "###,##0")
            End If
            ' add the added entry (drw_mod) to the correct Table (dtb_tableadd)
            dtb_tableadd.Rows.Add(drw_mod)
        Next

        'bind to the control
        Bindingsource_Ad.DataSource = ds_working
        Bindingsource_Ad.DataMember = "kpidfm"
        ' Grid columns are looked up by the working table's column names, so these names must
        ' match the columns the grid has once the binding is set.
        DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_initfmpriorbidding").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numjobsbidfor").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numjobswon").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_biddingsuccess").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_margininwrkwonduringbidding").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_fmafterbidding").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_marginwrkprogressedinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_fmendperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_multofbenchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' The usage label is fixed text and is the same for every team.
        lbl_usage.Text = "The forward margin of the company can be increased by growing the business. This involves identifying a larger share of the new work in the market and expanding the company’s infrastructure (capital base) to support more work, and competitive bidding to win more jobs."

    End Sub

    Private Sub Mnu_Further_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click

        ' The mode value is written before the other form is closed and shown, so it is already
        ' set when that form opens.
        g_mode_string(1, 1) = "OPERATIONAL"
        EiFrmTemAnaFinPerf.Close()
        EiFrmTemAnaFinPerf = Nothing
        EiFrmTemAnaFinPerf.Show()

    End Sub

End Class
