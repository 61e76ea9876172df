' Builds a per-period table of the current team's completed jobs and contract completion KPI, and
' shows it in a grid. On load, three queries keyed on g_tem_num fill one DataSet with the team's
' periods, its completed jobs with their size, and its performance ratings. Each period row then
' filters the other two tables in memory to produce job counts, a job list and KPI figures. These
' rows go into a second DataSet bound to the grid. A menu item reopens the job performance form
' after setting the shared g_mode_string values it is given.
Imports System.Data.OleDb
Public Class EiFrmTemKPIDCc

    Private Sub ContractCompletionKpiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim com_adp As OleDbDataAdapter
        Dim jji_adp As OleDbDataAdapter
        Dim prf_adp As OleDbDataAdapter
        ' ds holds the three source tables filled below; dst holds only the display table
        ' "kpidcc", so the grid binds to nothing but the output.
        Dim ds As New DataSet
        Dim dst As New DataSet

        Dim dtb As DataTable
        Dim dcm As DataColumn
        Dim drw As DataRow

        Dim dro_tst As DataRow
        Dim dro_jji As DataRow
        Dim dro_prf As DataRow

        Dim qry_string As String
        Dim det_string As String

        Dim drs_jji As DataRow()
        Dim drs_prf As DataRow()

        ' Counts of completed jobs: the first index is the completion status (1 for "E", 2 for
        ' "O", 3 for any other), the second is joo_sizeid; index 0 of each dimension is never
        ' written out.
        Dim int_jcxx(3, 3) As Integer

        Dim flo_weighting As Single
        Dim flo_kpichange As Single

        Try
            'fill all the data stores
            qry_string = "Select tsf.*, per.per_status, per.per_yearqtr" _
                         & " from teams_status as tsf, period as per" _
                         & " where tem_num = " & g_tem_num _
                         & " and tsf.tsf_per > 0" _
                         & " and per.per_per = tsf.tsf_per" _
                         & " order by tsf.tsf_per"
            ' All three fills share one Try, so a failure in any of them shows the message and
            ' closes the form before any table is built.
            jji_adp = New OleDbDataAdapter(qry_string, Connection)
            jji_adp.Fill(ds, "teams_status")

            qry_string = "select tji.*, joo.joo_sizeid" _
                         & " from teams_jobs_identified as tji, jobs_on_offer as joo" _
                         & " where tji.tem_num = " & g_tem_num _
                         & " and tji.tji_status = 'COMPLETED'" _
                         & " and joo.joo_jobnum = tji.joo_jobnum" _
                         & " order by tji.joo_jobnum"
            com_adp = New OleDbDataAdapter(qry_string, Connection)
            com_adp.Fill(ds, "teams_jobs_identified")

            qry_string = "Select * from teams_performance_ratings where tem_num = " & g_tem_num
            prf_adp = New OleDbDataAdapter(qry_string, Connection)
            prf_adp.Fill(ds, "teams_performance_ratings")

        Catch ex As Exception
            qry_string = "Failed filling of the datastore in ContractCompletionKpiForm/ContractCompletionKpiForm_Load due to :-" _
                         & g_crlf_twice _
                         & ex.Message
            MsgBox(qry_string)
            Me.Close()
            Exit Sub
        End Try

        'specify the table to place the jobs in that are progressed this period
        dtb = dst.Tables.Add("kpidcc")

        'identify the columns in the table
        dcm = dtb.Columns.Add("tsf_per", Type.GetType("System.Int32"))
        dcm.DefaultValue = 0
        dcm = dtb.Columns.Add("per_status", Type.GetType("System.String"))
        dcm.DefaultValue = ""
        dcm = dtb.Columns.Add("per_yearqtr", Type.GetType("System.String"))
        dcm.DefaultValue = ""

        dcm = dtb.Columns.Add("ad_jcel", Type.GetType("System.String"))
        dcm.DefaultValue = ""
        dcm = dtb.Columns.Add("ad_jcem", Type.GetType("System.String"))
        dcm.DefaultValue = ""
        dcm = dtb.Columns.Add("ad_jces", Type.GetType("System.String"))
        dcm.DefaultValue = ""

        dcm = dtb.Columns.Add("ad_jcotl", Type.GetType("System.String"))
        dcm.DefaultValue = ""
        dcm = dtb.Columns.Add("ad_jcotm", Type.GetType("System.String"))
        dcm.DefaultValue = ""
        dcm = dtb.Columns.Add("ad_jcots", Type.GetType("System.String"))
        dcm.DefaultValue = ""

        dcm = dtb.Columns.Add("ad_jcll", Type.GetType("System.String"))
        dcm.DefaultValue = ""
        dcm = dtb.Columns.Add("ad_jclm", Type.GetType("System.String"))
        dcm.DefaultValue = ""
        dcm = dtb.Columns.Add("ad_jcls", Type.GetType("System.String"))
        dcm.DefaultValue = ""

        dcm = dtb.Columns.Add("ad_jcdetails", Type.GetType("System.String"))
        dcm.DefaultValue = ""

        dcm = dtb.Columns.Add("ad_kpichange", Type.GetType("System.String"))
        dcm.DefaultValue = ""

        dcm = dtb.Columns.Add("ad_kpiweighting", Type.GetType("System.String"))
        dcm.DefaultValue = ""


        'work through each period from 1
        Array.Clear(int_jcxx, 0, int_jcxx.Length)

        For Each dro_tst In ds.Tables("teams_status").Rows
            ' Reset for each period so that counts and the job list do not carry over from the
            ' previous period.
            Array.Clear(int_jcxx, 0, int_jcxx.Length)
            det_string = ""

            'get the data ready for outputting
            drw = dtb.NewRow
            drw("tsf_per") = dro_tst("tsf_per")
            drw("per_status") = dro_tst("per_status")
            drw("per_yearqtr") = dro_tst("per_yearqtr")

            ' In-memory DataTable filter, e.g. "tji_perfin = 3", picks the jobs whose tji_perfin
            ' matches this period, sorted by job number.
            qry_string = "tji_perfin = " & dro_tst("tsf_per")
            drs_jji = ds.Tables("teams_jobs_identified").Select(qry_string, "joo_jobnum asc")

            For Each dro_jji In drs_jji

                'get last compstatus and details
                Select Case dro_jji("tji_compstatus")
                    Case "E"
                        ' joo_sizeid is used directly as the column index, so it must lie between
                        ' 0 and 3; only 1 to 3 reach the output columns.
                        int_jcxx(1, dro_jji("joo_sizeid")) += 1
                        ' qry_string is reused here as the status tag added to the job list.
                        qry_string = "(E)"
                    Case "O"
                        int_jcxx(2, dro_jji("joo_sizeid")) += 1
                        qry_string = "(OT)"
                    Case Else
                        int_jcxx(3, dro_jji("joo_sizeid")) += 1
                        qry_string = "(L)"
                End Select
                'add in a comma if not first time in
                If det_string <> "" Then det_string += ", "
                ' For example, job 101 tagged E followed by job 105 tagged O gives "101 (E), 105
                ' (OT)".
                det_string = det_string & dro_jji("joo_jobnum") & " " & qry_string
            Next

            'ready all of the jobs progressed and their details
            drw("ad_jcel") = Format(int_jcxx(1, 1), "##0")
            drw("ad_jcem") = Format(int_jcxx(1, 2), "##0")
            drw("ad_jces") = Format(int_jcxx(1, 3), "##0")

            drw("ad_jcotl") = Format(int_jcxx(2, 1), "##0")
            drw("ad_jcotm") = Format(int_jcxx(2, 2), "##0")
            drw("ad_jcots") = Format(int_jcxx(2, 3), "##0")

            drw("ad_jcll") = Format(int_jcxx(3, 1), "##0")
            drw("ad_jclm") = Format(int_jcxx(3, 2), "##0")
            drw("ad_jcls") = Format(int_jcxx(3, 3), "##0")
            drw("ad_jcdetails") = det_string


            'KPIs - ratings set earned for the current period then the change 
            If dro_tst("tsf_per") >= 4 Then
                qry_string = "tpr_baseper = " & dro_tst("tsf_per")
                drs_prf = ds.Tables("teams_performance_ratings").Select(qry_string)
                dro_prf = drs_prf(0)
                flo_weighting = dro_prf("tpr_contcomprate")
                ' "###,##0" shows whole numbers with grouping, e.g. 1234.6 becomes "1,235".
                drw("ad_kpiweighting") = Format(flo_weighting, "###,##0")

            End If

            ' The change needs the previous period's rating, so it starts at period 5.
            ' flo_weighting was set by the block above in this same iteration, because any period
            ' of 5 or more is also at least 4.
            If dro_tst("tsf_per") >= 5 Then
                qry_string = "tpr_baseper = " & dro_tst("tsf_per") - 1
                drs_prf = ds.Tables("teams_performance_ratings").Select(qry_string)
                dro_prf = drs_prf(0)

                ' Current rate minus previous rate, e.g. 70 - 65 gives "5" and 60 - 65 gives "-5"
                ' under the "##0" format.
                flo_kpichange = flo_weighting - dro_prf("tpr_contcomprate")
                drw("ad_kpichange") = Format(flo_kpichange, "##0")

            End If

            ' Rows are added in the teams_status order, which the query sorts by tsf_per.
            dtb.Rows.Add(drw)

        Next

        'write up the table on performance to the datagridview
        Bindingsource_Ad.DataSource = dst
        ' The grid shows the "kpidcc" table of dst through this binding source.
        Bindingsource_Ad.DataMember = "kpidcc"

        ' Columns are looked up by the kpidcc column names, so renaming a table column means
        ' changing it here as well.
        DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jcel").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jcem").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jces").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jcotl").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jcotm").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jcots").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jcll").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jclm").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_jcls").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_kpichange").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        lbl_usage.Text = "The contract completion KPI can be improved by completing more jobs early and on time, " _
                         & "particularly large ones. It deteriorates when jobs are completed late, again in particular large ones."


    End Sub
    Private Sub Mnu_Further_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click

        'call up the job performance form
        g_mode_string(2, 1) = "CHOICE"
        g_mode_string(2, 2) = "Completed (all)"
        My.Forms.EiFrmTemAnaJobPerf.Close()
        ' Setting the My.Forms default instance to Nothing discards the old form, so the next
        ' access creates and shows a new instance.
        My.Forms.EiFrmTemAnaJobPerf = Nothing
        My.Forms.EiFrmTemAnaJobPerf.Show()

    End Sub
End Class
