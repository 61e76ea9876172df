''' <summary>
''' Builds a per-period breakdown of how a team's forward workload was worked out and shows it in a
''' grid. The load handler fills one DataSet with the team's identified jobs, its status rows joined
''' to their period, and its performance ratings, all filtered by g_tem_num. It then walks the
''' status rows in period order and writes one preformatted text row per period into a separate
''' table. That loop carries a benchmark from period 4 into the later periods. A menu handler sets a
''' global mode and reopens another form.
''' </summary>
Public Class EiFrmTemKPIDFw

    Private Sub EiFrmTemKPIDFw_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Rebind_Grids_On_New_List(Me)
        ' ================================================
        ' Form to describe how the fw workload has been
        ' calculated.
        ' -------------------------------------------------
        Dim ds, dsq As New DataSet

        ' The three adapters all fill the same DataSet, so the loop below can read jobs, status
        ' and ratings together.
        Dim da_ti, da_ts, da_pr As OleDb.OleDbDataAdapter
        Dim qry_st As String

        ' --------------------------------------------------
        ' Load data.
        ' --------------------------------------------------
        Try

            ' Only jobs in these three states are loaded; the loop counts all of them as bid for
            ' and treats PROCUREMENT_UNSUCCESSFUL as the one state that was not won.
            qry_st = "Select * from teams_jobs_identified where tem_num = ?" & _
                " and (tji_status = 'PROCUREMENT_UNSUCCESSFUL' or " & _
                " tji_status = 'IN_PROGRESS' or " & _
                " tji_status = 'COMPLETED') order by joo_jobnum"
            da_ti = New OleDb.OleDbDataAdapter(qry_st, Connection)
            ' OLE DB binds "?" placeholders by position, so the parameter name is only a label and
            ' the order of AddWithValue calls is what matters.
            da_ti.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da_ti.Fill(ds, "teams_jobs_identified")

            ' Period 0 is left out, and the rows are ordered by period so period 4, which sets the
            ' benchmark, is processed before periods 5 and up.
            qry_st = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per " & _
                "where tem_num = ? and tsf.tsf_per > 0 and " & _
                "per.per_per = tsf.tsf_per order by tsf.tsf_per"
            da_ts = New OleDb.OleDbDataAdapter(qry_st, Connection)
            da_ts.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da_ts.Fill(ds, "teams_status")

            qry_st = "Select * from teams_performance_ratings where tem_num = ?"
            da_pr = New OleDb.OleDbDataAdapter(qry_st, Connection)
            da_pr.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da_pr.Fill(ds, "teams_performance_ratings")

        Catch ex As Exception
            ' Any failing fill ends the load, reusing qry_st to hold the message text.
            qry_st = "Failed filling of the datastore in " & _
                "EiFrmTemKPIDFw/EiFrmTemKPIDFw_Load " & _
                "due to :-" & g_crlf_twice & ex.Message
            ' Exit Sub is needed because Close does not stop the rest of this handler from
            ' running.
            MsgBox(qry_st) : Me.Close() : Exit Sub
        End Try

        ' --------------------------------------------------
        ' Create a table needed to contain kpi values.
        ' --------------------------------------------------
        Dim kpidfw As DataTable = dsq.Tables.Add("kpidfw")
        Dim dcol As DataColumn

        ' Only tsf_per is numeric; every ad_ column holds already formatted text, and its ""
        ' default leaves a cell blank when a period does not set it.
        dcol = kpidfw.Columns.Add("tsf_per", GetType(System.Int32))
        dcol.DefaultValue = 0

        dcol = kpidfw.Columns.Add("per_status", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("per_yearqtr", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_initfwpriorbidding", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_valwrkcbwillsupport", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_numjobsbidfor", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_numjobswon", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_biddingsuccess", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_valwrkwonduringbidding", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_fwafterbidding", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_valwrkprogressedinperiod", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_fwendperiod", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_benchmark", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_multofbenchmark", GetType(System.String))
        dcol.DefaultValue = ""

        dcol = kpidfw.Columns.Add("ad_kpiweighting", GetType(System.String))
        dcol.DefaultValue = ""

        ' ----------------------------------------------------
        ' Create rows for the periods, and enter in the info.
        ' ----------------------------------------------------
        Dim dr, dr_ti, drsa(), dr_tsf, dr_pr, dr_prt() As DataRow
        Dim red_st As String
        ' Index 1 counts jobs bid for and index 2 counts jobs won in the period; index 0 is not
        ' used.
        Dim per_num(2) As Integer
        ' benchmark is never reset inside the loop, so the value taken at period 4 stays in force
        ' for every later row.
        Dim numer, denom, benchmark As Single

        For Each dr_tsf In ds.Tables("teams_status").Rows

            ' The counters are cleared for each period so counts do not accumulate across rows.
            System.Array.Clear(per_num, 0, per_num.Length)

            dr = kpidfw.NewRow()
            dr.Item("tsf_per") = dr_tsf.Item("tsf_per")
            dr.Item("per_status") = dr_tsf.Item("per_status")
            dr.Item("per_yearqtr") = dr_tsf.Item("per_yearqtr")

            ' "###,##0" adds thousands separators, so 1234567 shows as "1,234,567".
            dr.Item("ad_initfwpriorbidding") = _
                Format((dr_tsf.Item("tsf_initfwdwrk")), "###,##0")

            dr.Item("ad_valwrkcbwillsupport") = _
                Format((dr_tsf.Item("tsf_capbseworkloadthreshold")), "###,##0")


            '---------------------------------------------
            ' Identify the overall number of jobs.
            '---------------------------------------------
            red_st = "tji_per = " & (dr_tsf.Item("tsf_per") - 1)
            ' The row for a period counts jobs identified in the period before it, so the period 6
            ' row uses tji_per = 5.
            drsa = ds.Tables("teams_jobs_identified").Select(red_st, "joo_jobnum asc")

            For Each dr_ti In drsa
                per_num(1) += 1
                ' Given the query's status filter, any job that is not PROCUREMENT_UNSUCCESSFUL is
                ' IN_PROGRESS or COMPLETED and counts as won.
                If dr_ti.Item("tji_status") <> "PROCUREMENT_UNSUCCESSFUL" Then per_num(2) += 1
            Next

            dr.Item("ad_numjobsbidfor") = Format(per_num(1), "##0")
            dr.Item("ad_numjobswon") = Format(per_num(2), "##0")

            numer = 0
            ' Guards against dividing by zero, so a period with no jobs shows 0 %. With 2 won of 3
            ' bid, 66.67 rounds to 67.
            If Not per_num(1) = 0 Then
                numer = Math.Round(per_num(2) / per_num(1) * 100, 0)
            End If
            ' The backslash makes % a literal, so Format does not multiply the value by 100.
            dr.Item("ad_biddingsuccess") = Format(numer, "##0 \%")
            '--------------------------------------------------

            dr.Item("ad_valwrkwonduringbidding") = _
                Format((dr_tsf.Item("tsf_workwon")), "###,##0")

            dr.Item("ad_fwafterbidding") = _
                Format((dr_tsf.Item("tsf_fwdwrkafterbidding")), "###,##0")


            ' Work progressed is forward work after bidding less forward work at period end, e.g.
            ' 500,000 - 420,000 = 80,000.
            numer = dr_tsf.Item("tsf_fwdwrkafterbidding") - dr_tsf.Item("tsf_fwdwrk")
            dr.Item("ad_valwrkprogressedinperiod") = _
                Format((numer), "###,##0")


            dr.Item("ad_fwendperiod") = _
                Format((dr_tsf.Item("tsf_fwdwrk")), "###,##0")

            denom = dr_tsf.Item("tsf_fwdwrk")
            ' Period 4's end-of-period forward work becomes the benchmark and that row is flagged
            ' "YES".
            If dr_tsf.Item("tsf_per") = 4 Then
                benchmark = dr_tsf.Item("tsf_fwdwrk")
                dr.Item("ad_benchmark") = "YES"
            End If
            ' For periods 5 and up, (current - benchmark) / |benchmark| + 1 gives the current
            ' value as a multiple of the benchmark: 500,000 against 400,000 gives 0.25 + 1 =
            ' "1.2500". The zero test skips the division, leaving the cell blank when no nonzero
            ' benchmark was seen.
            If dr_tsf.Item("tsf_per") >= 5 And benchmark <> 0 Then
                numer = (denom - benchmark) / Math.Abs(benchmark) + 1
                dr.Item("ad_multofbenchmark") = Format((numer), "##0.0000")
            End If

            ' From period 4 on, the first rating row whose tpr_baseper equals this period supplies
            ' the weighting, so each such period needs a rating row.
            If dr_tsf.Item("tsf_per") >= 4 Then
                red_st = "tpr_baseper = " & dr_tsf.Item("tsf_per")
                dr_prt = ds.Tables("teams_performance_ratings").Select(red_st)
                dr_pr = dr_prt(0)
                dr.Item("ad_kpiweighting") = Format((dr_pr.Item("tpr_fwdwrk")), "###,##0")
            End If

            ' The row is added only after every field for the period has been set.
            kpidfw.Rows.Add(dr)

        Next

        ' --------------------------------------------------
        ' Format the dgv.
        ' ---------------------------------------------------
        Bindingsource_Ad.DataSource = dsq
        ' dsq holds only the computed table, kept apart from the raw data in ds.
        Bindingsource_Ad.DataMember = "kpidfw"

        ' Numeric headers are right-aligned to match their values, while the period and the
        ' benchmark flag are centred.
        DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_initfwpriorbidding").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_valwrkcbwillsupport").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numjobsbidfor").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numjobswon").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_biddingsuccess").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_valwrkwonduringbidding").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_fwafterbidding").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_valwrkprogressedinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_fwendperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_multofbenchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' ---------------------------------------------------
        ' Put up some usage info for this form (used as it's 
        ' tricky to understand).
        ' ----------------------------------------------------
        lbl_usage.Text = "The forward workload of the company can be increased by growing the business. " & _
            "This involves identifying a larger share of the new work in the market and expanding the company’s " & _
            "infrastructure (capital base) to support more work, and competitive bidding to win more jobs."

    End Sub

    ''' <summary>
    ''' Sets a global mode value and then swaps to another form.
    ''' </summary>
    Private Sub Mnu_Further_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click
        ' ================================================
        ' Go to further information ....
        ' ---------------------------------------------
        ' Set global to return to when backbutton pressed.


        g_mode_string(1, 1) = "OPERATIONAL"


        ' Closing the default instance and setting it to Nothing makes the next reference create a
        ' new form, so Show opens a fresh instance that runs its load code again.
        EiFrmTemAnaFinPerf.Close()
        EiFrmTemAnaFinPerf = Nothing
        EiFrmTemAnaFinPerf.Show()

    End Sub
End Class
