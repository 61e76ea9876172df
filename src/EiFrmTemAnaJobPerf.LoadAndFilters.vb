' Loads one team's job records through OLE DB into the form's m_dataset_db, then shows them in two
' panels picked by the lbl_choice labels: a filterable list of every job the team identified, and
' a jobs-won section whose grids bind to tables in m_analysis_data. Six filter combo boxes share
' one handler, which rebuilds a row filter on BindingSource_Aji through Display_Data, and
' m_setup_filters keeps that handler quiet while Load fills and defaults them. Load must run its
' steps in order: fill the tables, fill the combos, run the extracts, bind, then filter. Entering
' a grid row stores that row's job number in m_jobnum_aji or m_jobnum_jw_sum and offers it in a
' one-item list box. Clicking that item passes the number through JobNumber to a freshly shown job
' detail form.
Imports System.Data.OleDb
Partial Public Class EiFrmTemAnaJobPerf
    Inherits System.Windows.Forms.Form

    Private Sub EiFrmTemAnaJobPerf_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Runs before any table is filled or any binding source is given a data source.
        Rebind_Grids_On_New_List(Me)
        Dim odataadpter_cou As OleDbDataAdapter
        Dim odataadpter_cli As OleDbDataAdapter
        Dim odataadpter_joo As OleDbDataAdapter
        Dim odataadpter_joor As OleDbDataAdapter
        Dim odataadpter_tdr As OleDbDataAdapter
        Dim odataadpter_jobsidentified As OleDbDataAdapter
        Dim odataadpter_jobswon As OleDbDataAdapter ' has cou_name and cou_id 
        Dim odataadpter_tji As OleDbDataAdapter
        Dim odataadpter_toj As OleDbDataAdapter
        Dim odataadpter_tojr As OleDbDataAdapter
        Dim rowNum As Integer
        Dim cli_rows() As DataRow
        Dim cou_rows() As DataRow
        Dim one_cli_row, one_cou_row As DataRow
        Dim sqlstr As String

        Try

            ' The boolean column cou_beingused is the whole condition, so only countries flagged
            ' as in use reach the country filter combo.
            sqlstr = "select * from countrys where cou_beingused"
            odataadpter_cou = New OleDbDataAdapter(sqlstr, Connection)
            ' Fill creates each named table in m_dataset_db on first use, and later code looks
            ' tables up by exactly these names.
            odataadpter_cou.Fill(m_dataset_db, "countrys")

            sqlstr = "select * from clients where cli_beingused"
            odataadpter_cli = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_cli.Fill(m_dataset_db, "clients")

            ' The join in the WHERE clause acts as an inner join, so a job whose cou_id has no
            ' country row is left out, and every loaded job carries cou_name.
            sqlstr = "Select joo.*," & _
                        "        cou.cou_name" & _
                        " from jobs_on_offer as joo," & _
                        " countrys as cou" & _
                        " where cou.cou_id = joo.cou_id"
            odataadpter_joo = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_joo.Fill(m_dataset_db, "jobs_on_offer")

            sqlstr = "Select * from jobs_on_offer_risks"
            odataadpter_joor = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_joor.Fill(m_dataset_db, "jobs_on_offer_risks")

            ' Team-specific tables are limited to the current team by putting g_tem_num directly
            ' into the SQL text.
            sqlstr = "select * from teams_decisions_risks where tem_num = " & g_tem_num
            odataadpter_tdr = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_tdr.Fill(m_dataset_db, "teams_decisions_risks")

            ' all jobs identified by team  
            sqlstr = "select tji.joo_jobnum," & _
                                   "        tji_status," & _
                                    "            tji_statusdesc," & _
                                    "            joo.joo_type," & _
                                    "        joo.joo_bimmodelused," & _
                                    "        joo.joo_sizedesc," & _
                                    "        joo.joo_approxval," & _
                                    "        joo.joo_desc," & _
                                    "        joo.joo_sectdesc," & _
                                    "        joo.cli_name," & _
                                    "        cou.cou_name" & _
                                    " from teams_jobs_identified as tji," & _
                                    " jobs_on_offer as joo," & _
                                    " countrys as cou" & _
                                    " where tji.tem_num = " & g_tem_num & _
                                    " and joo.joo_jobnum = tji.joo_jobnum" & _
                                    " and cou.cou_id = joo.cou_id"
            ' "all_jobs_identified" is the table behind BindingSource_Aji, and it carries every
            ' column that Display_Data's filter names (cou_name, tji_status, tji_statusdesc,
            ' joo_type, joo_sizedesc, joo_sectdesc, cli_name). Dropping one of them from this
            ' select would make the filter expression fail.
            odataadpter_jobsidentified = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_jobsidentified.Fill(m_dataset_db, "all_jobs_identified")

            ' all job won (procurement successful) by team
            sqlstr = "select tji.*," & _
                                "        joo.joo_type," & _
                                "        joo.joo_sizedesc," & _
                                "        joo.joo_sectdesc," & _
                                "        joo.joo_typedesc," & _
                                "        joo.cli_name," & _
                                "        cou.cou_id," & _
                                "        cou.cou_name" & _
                               " from teams_jobs_identified as tji," & _
                               " jobs_on_offer as joo," & _
                               " countrys as cou" & _
                               " where tji.tem_num = " & g_tem_num & _
                               " and (tji.tji_status = 'IN_PROGRESS' or tji.tji_status = 'COMPLETED')" & _
                               " and joo.joo_jobnum = tji.joo_jobnum" & _
                               " and cou.cou_id = joo.cou_id"
            ' The status test here matches the "Procurement successful" case in Display_Data: a
            ' job counts as won once it is IN_PROGRESS or COMPLETED.
            odataadpter_jobswon = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_jobswon.Fill(m_dataset_db, "jobswon_jobs_identified")

            ' all job identified by team 
            sqlstr = "Select * from teams_jobs_identified where tem_num = " & g_tem_num
            odataadpter_tji = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_tji.Fill(m_dataset_db, "teams_jobs_identified")

            ' all jobs won by team
            sqlstr = "Select * from teams_ongoing_jobs where tem_num = " & g_tem_num & " order by toj_per"
            ' Sorting by toj_per keeps each team's ongoing-job rows in period order.
            odataadpter_toj = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_toj.Fill(m_dataset_db, "teams_ongoing_jobs")

            ' all jobs won by team risks 
            sqlstr = "Select * from teams_ongoing_jobs_risks where tem_num = " & g_tem_num
            odataadpter_tojr = New OleDbDataAdapter(sqlstr, Connection)
            odataadpter_tojr.Fill(m_dataset_db, "teams_ongoing_jobs_risks")

        Catch ex As Exception
            ' A failure in any query shows the message, closes the form and leaves the Sub, so
            ' nothing below runs against half-filled tables. Tables filled before the failure stay
            ' in m_dataset_db.
            sqlstr = "Failed filling of the datastore in EiFrmTemAnaJobPerf/EiFrmTemAnaJobPerf_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(sqlstr)
            Me.Close()
            Exit Sub
        End Try

        ' While this flag is True, the SelectedIndexChanged handler skips Display_Data, so filling and
        ' defaulting the six combos does not refilter the grid on every change; the single filter
        ' pass is the Display_Data call after binding.
        m_setup_filters = True
        sqlstr = ""
        ' An empty filter string returns every country row, here sorted by name. Names are
        ' appended after any items the combo already holds, so index 0 keeps pointing at the same
        ' item.
        cou_rows = m_dataset_db.Tables("countrys").Select(sqlstr, "cou_name asc")
        For Each one_cou_row In cou_rows
            Cmb_Filter_Countrys.Items.Add(one_cou_row("cou_name"))
        Next

        ' A preset status comes from row 2 of g_mode_string. For example, ("CHOICE", "In
        ' progress") selects the item whose text is "In progress". The scan reads items 1 to 9 and
        ' skips index 0, so the combo needs at least ten items. If no text matches, the index
        ' stays -1 and is set to 0 further down.
        If g_mode_string(2, 1) = "CHOICE" And Not g_mode_string(2, 2) = "[ALL]" Then
            For rowNum = 1 To 9
                If Cmb_Filter_Status.Items.Item(rowNum).ToString = g_mode_string(2, 2) Then
                    Cmb_Filter_Status.SelectedIndex = rowNum
                End If
            Next
        End If

        ' The five sector names are later compared with joo_sectdesc in the filter, so they must
        ' match that column's text exactly.
        For rowNum = 1 To 5
            Cmb_Filter_Sector.Items.Add(SectorStandards(rowNum, 1))
        Next

        sqlstr = ""
        ' Clients are listed by name. Names containing apostrophes are escaped when Display_Data
        ' builds the filter.
        cli_rows = m_dataset_db.Tables("clients").Select(sqlstr, "cli_name asc")
        For Each one_cli_row In cli_rows
            Cmb_Filter_Clients.Items.Add(one_cli_row("cli_name"))
        Next

        ' Each combo not set yet falls back to its first item, so each must already hold at least
        ' one item when Load reaches this point.
        If Cmb_Filter_Countrys.SelectedIndex = -1 Then
            Cmb_Filter_Countrys.SelectedIndex = 0
        End If

        If Cmb_Filter_Status.SelectedIndex = -1 Then
            Cmb_Filter_Status.SelectedIndex = 0
        End If

        If Cmb_Filter_Type.SelectedIndex = -1 Then
            Cmb_Filter_Type.SelectedIndex = 0
        End If

        If Cmb_Filter_Size.SelectedIndex = -1 Then
            Cmb_Filter_Size.SelectedIndex = 0
        End If

        If Cmb_Filter_Sector.SelectedIndex = -1 Then
            Cmb_Filter_Sector.SelectedIndex = 0
        End If

        If Cmb_Filter_Clients.SelectedIndex = -1 Then
            Cmb_Filter_Clients.SelectedIndex = 0
        End If

        ' Clearing the flag here means every later user change to a combo refilters the grid.
        m_setup_filters = False

        ' The grid bindings below take their data from m_analysis_data, so these three extracts
        ' run before the bindings.
        Extract_Jobs_Won_Performance_Analysis()

        Extract_Risk_Analysis(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, "ALL_JOBS", 0)

        Extract_Retention_Analysis()

        ' The binding has to exist before Display_Data, which sets BindingSource_Aji.Filter and
        ' then walks the rows of DGV_Aji.
        BindingSource_Aji.DataSource = m_dataset_db
        BindingSource_Aji.DataMember = "all_jobs_identified"
        BindingSource_Aji.Sort = "joo_jobnum asc"

        Display_Data()

        ' With no rows there is no cell for Setup_Options_Aji to read, so the list box offer is
        ' set up only when the filtered list is not empty.
        If Not BindingSource_Aji.Count = 0 Then
            Setup_Options_Aji(BindingSource_Aji.Position)
        End If

        ' The summary grid gets the same row-enter setup as the jobs-identified grid, guarded in
        ' the same way against an empty table.
        BindingSource_Jw_Sum.DataSource = m_analysis_data
        BindingSource_Jw_Sum.DataMember = "jobswon_analysis"

        If Not BindingSource_Jw_Sum.Count = 0 Then
            Setup_Options_Jw_Sum(BindingSource_Jw_Sum.Position)
        End If

        ' The cost and delay grids both bind to the "riskanalysis" table. They show different
        ' columns of the same rows.
        BindingSource_Jw_Rac.DataSource = m_analysis_data
        BindingSource_Jw_Rac.DataMember = "riskanalysis"

        BindingSource_Jw_Rcd.DataSource = m_analysis_data
        BindingSource_Jw_Rcd.DataMember = "riskanalysis"

        BindingSource_Jw_Ret.DataSource = m_analysis_data
        BindingSource_Jw_Ret.DataMember = "retentionanalysis"

        ' Selecting the first entry raises LB_Jw_SelectedIndexChanged, which shows that entry's
        ' panel.
        LB_Jw.SelectedIndex = 0

        ' Columns are looked up by their grid column names. A missing name returns Nothing, and
        ' the HeaderCell access then throws.
        DGV_Aji.Columns("joo_jobnum_aji").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Aji.Columns("tji_statusdesc_aji").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Aji.Columns("joo_type_aji").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Aji.Columns("bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Aji.Columns("joo_sizedesc_aji").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        Dgv_Jw_Sum.Columns("joo_jobnum_jw_sum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Sum.Columns("cou_id").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Sum.Columns("joo_type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Sum.Columns("joo_sizedesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Sum.Columns("ad_jobcompletionperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Amount, ratio and cost headers are right-aligned to sit over their numbers, while codes
        ' and descriptions are centred.
        Dgv_Jw_Sum.Columns("ad_compratio").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Sum.Columns("ad_npp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Sum.Columns("ad_cumulcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Sum.Columns("ad_cumulprofit").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Sum.Columns("ad_cumulprofitpercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Dgv_Jw_Rac.Columns("joo_jobnum_disp_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Rac.Columns("cou_id_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Rac.Columns("joo_sectshort_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Rac.Columns("joo_bimmodelused_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Rac.Columns("joor_likelihooddesc_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Rac.Columns("joor_impactcost_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Rac.Columns("tdr_contingency_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Rac.Columns("ad_riskstruck_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Rac.Columns("tojr_per_disp_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Jw_Rac.Columns("tojr_affinvonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Rac.Columns("tojr_affprjmanonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Rac.Columns("tojr_affqhseonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Rac.Columns("tojr_affbimonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Rac.Columns("tojr_adjriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Jw_Rac.Columns("ad_adjriskcostpercont").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Jw_Rcd.Columns("joo_jobnum_disp_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Rcd.Columns("cou_id_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Rcd.Columns("joo_sectshort_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Rcd.Columns("joo_bimmodelused_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Rcd.Columns("joor_likelihooddesc_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Rcd.Columns("joor_impactcost_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Jw_Rcd.Columns("tdr_contingency_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Jw_Rcd.Columns("ad_riskstruck_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Rcd.Columns("tojr_per_disp_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Rcd.Columns("tojr_affinvonjobdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Jw_Rcd.Columns("tojr_adjjobdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Jw_Ret.Columns("joo_jobnum_disp_ret").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Ret.Columns("ad_completed").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Ret.Columns("ad_per_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Jw_Ret.Columns("ad_meaval").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Jw_Ret.Columns("ad_cliret").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Jw_Ret.Columns("ad_retheld").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Jw_Ret.Columns("ad_retrepaid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Calling the click handler directly opens the form on the jobs-won panel. The sender must
        ' be a Label because the handler converts it to one.
        lbl_choice_Click(Me.lbl_choice_jw, System.EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Rows 1 to 5 of g_mode_string are set before the report form opens, because that form starts
    ''' from these values. Row 2 is the same entry that presets the status filter in this form's
    ''' Load.
    ''' </summary>
    Private Sub Mnu_Management_Consultants_Report_Click(sender As Object, e As EventArgs) Handles Mnu_Management_Consultants_Report.Click

        g_mode_string(1, 1) = "FIXED"
        g_mode_string(1, 2) = "JOB"
        g_mode_string(2, 1) = "CHOICE"
        g_mode_string(2, 2) = "[ALL]"
        g_mode_string(3, 1) = "CHOICE"
        g_mode_string(3, 2) = "[ALL]"
        g_mode_string(4, 1) = "CHOICE"
        g_mode_string(4, 2) = "[ALL]"
        g_mode_string(5, 1) = "CHOICE"
        g_mode_string(5, 2) = "[ALL]"
        ' Setting the default form instance to Nothing discards the old form, so Show creates a
        ' new one that reads the values just set.
        EiFrmTemAnaMcr.Close()
        EiFrmTemAnaMcr = Nothing
        EiFrmTemAnaMcr.Show()

    End Sub

    Private Sub Mnu_Graphical_Analysis_Click(sender As Object, e As EventArgs) Handles Mnu_Graphical_Analysis.Click
        ' The graphics form takes its data through the shared g_dataset, so g_dataset is pointed
        ' at this form's analysis dataset before that form is recreated.
        g_dataset = m_analysis_data
        EiFrmTemAnaJobPerfGra.Close()
        EiFrmTemAnaJobPerfGra = Nothing
        EiFrmTemAnaJobPerfGra.Show()
    End Sub

    ''' <summary>
    ''' Both tab labels share this handler. It resets both labels to the unselected colours and
    ''' hides both panels, then highlights the clicked label and shows its panel. The Graphical
    ''' Analysis menu is visible only while the jobs-won panel is shown.
    ''' </summary>
    Private Sub lbl_choice_Click(sender As Object, e As EventArgs) Handles lbl_choice_jw.Click, lbl_choice_aji.Click

        Dim lbl As Label

        ' The sender is converted to a Label implicitly, so this handler only works when a label
        ' raises it or is passed in.
        lbl = sender

        Mnu_Graphical_Analysis.Visible = False

        lbl_choice_aji.ForeColor = Color.Black
        lbl_choice_aji.BackColor = Color.FromArgb(206, 200, 170)

        lbl_choice_jw.ForeColor = Color.Black
        lbl_choice_jw.BackColor = Color.FromArgb(206, 200, 170)

        Pan_Aji.Visible = False
        Pan_Jw.Visible = False

        lbl.ForeColor = Color.White
        lbl.BackColor = Color.FromArgb(107, 99, 61) ' brown

        Select Case lbl.Name

            Case Is = "lbl_choice_aji"
                Pan_Aji.Visible = True

            Case Is = "lbl_choice_jw"
                Mnu_Graphical_Analysis.Visible = True
                Pan_Jw.Visible = True


        End Select


    End Sub
    ''' <summary>
    ''' One handler serves all six filter combos, and each change rebuilds the whole filter rather
    ''' than adjusting one part of it.
    ''' </summary>
    Private Sub Cmb_Filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Filter_Clients.SelectedIndexChanged, Cmb_Filter_Sector.SelectedIndexChanged, Cmb_Filter_Size.SelectedIndexChanged, Cmb_Filter_Type.SelectedIndexChanged, Cmb_Filter_Status.SelectedIndexChanged, Cmb_Filter_Countrys.SelectedIndexChanged

        If Not m_setup_filters Then
            Display_Data()
        End If

    End Sub

    ''' <summary>
    ''' Builds a DataView row-filter expression from the six combo texts and applies it to
    ''' BindingSource_Aji. For example, country "[ALL]", status "In progress" and client "O'Neil",
    ''' with the other combos on "[ALL]", give: cou_name &lt;&gt; 'z' and tji_status = 'IN_PROGRESS'
    ''' and cli_name = 'O''Neil'.
    ''' </summary>
    Private Sub Display_Data()

        Dim sqlstr As String
        Dim one_row As DataGridViewRow
        sqlstr = ""
        Select Case Cmb_Filter_Countrys.Text
            Case Is = "[ALL]"
                ' The country clause always produces a condition, so every later case can simply
                ' append " and ..." without checking whether a clause came before it.
                sqlstr = "cou_name <> 'z'"
            Case Else
                ' Apostrophes are doubled so that a country name containing one still forms a
                ' valid quoted literal in the filter.
                sqlstr = "cou_name = '" & Replace(Cmb_Filter_Countrys.Text, "'", "''") & "'"
        End Select

        ' "[ALL]" and any status text not listed here add nothing. The three "Completed (...)"
        ' cases also require tji_statusdesc to match its exact text.
        Select Case Cmb_Filter_Status.Text
            Case Is = "[ALL]"
            Case Is = "Procurement stage"
                sqlstr = sqlstr & " and tji_status = 'PROCUREMENT'"
            Case Is = "No attempt made to procure"
                sqlstr = sqlstr & " and tji_status = 'NO_ATTEMPT_TO_PROCURE'"
            Case Is = "Procurement not successful"
                sqlstr = sqlstr & " and tji_status = 'PROCUREMENT_UNSUCCESSFUL'"
            Case Is = "Procurement successful"
                sqlstr = sqlstr & " and (tji_status = 'IN_PROGRESS' or tji_status = 'COMPLETED')"
            Case Is = "In progress"
                sqlstr = sqlstr & " and tji_status = 'IN_PROGRESS'"
            Case Is = "Completed (all)"
                sqlstr = sqlstr & " and tji_status = 'COMPLETED'"
            Case Is = "Completed (early)"
                sqlstr = sqlstr & " and tji_status = 'COMPLETED' and tji_statusdesc = 'Completed early'"
            Case Is = "Completed (on time)"
                sqlstr = sqlstr & " and tji_status = 'COMPLETED' and tji_statusdesc = 'Completed on time'"
            Case Is = "Completed (late)"
                sqlstr = sqlstr & " and tji_status = 'COMPLETED' and tji_statusdesc = 'Completed late'"
        End Select


        Select Case Cmb_Filter_Type.Text
            Case Is = "[ALL]"
            Case Else
                sqlstr = sqlstr & " and joo_type = '" & Cmb_Filter_Type.Text & "'"
        End Select

        Select Case Cmb_Filter_Size.Text
            Case Is = "[ALL]"
            Case Else
                sqlstr = sqlstr & " and joo_sizedesc = '" & Cmb_Filter_Size.Text & "'"
        End Select

        Select Case Cmb_Filter_Sector.Text
            Case Is = "[ALL]"
            Case Else
                sqlstr = sqlstr & " and joo_sectdesc = '" & Cmb_Filter_Sector.Text & "'"
        End Select

        Select Case Cmb_Filter_Clients.Text
            Case Is = "[ALL]"
            Case Else
                sqlstr = sqlstr & " and cli_name = '" & Replace(Cmb_Filter_Clients.Text, "'", "''") & "'"
        End Select

        ' Setting the Filter refreshes the view at once, so DGV_Aji holds only the matching rows
        ' when the loop below runs.
        BindingSource_Aji.Filter = sqlstr

        '  format and change the datacolumn
        For Each one_row In DGV_Aji.Rows
            ' The "bimmodelused" display column shows Yes or No for the boolean joo_bimmodelused.
            ' It is rewritten after every filter change because the grid rows are rebuilt, and a
            ' value that is neither True nor False leaves the cell as it was.
            Select Case one_row.Cells("joo_bimmodelused").Value
                Case Is = True
                    one_row.Cells("bimmodelused").Value = "Yes"
                Case Is = False
                    one_row.Cells("bimmodelused").Value = "No"
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Runs each time the current row changes, including while the grid is first populated.
    ''' </summary>
    Private Sub Dgv_Aji_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Aji.RowEnter

        Setup_Options_Aji(e.RowIndex)

    End Sub

    ''' <summary>
    ''' Reads the job number in row p1 of DGV_Aji into m_jobnum_aji, which LB_Aji_Click later passes
    ''' on. A job number of 0 returns before LB_Aji is changed. Otherwise the list box is cleared
    ''' and holds one item naming that job.
    ''' </summary>
    Private Sub Setup_Options_Aji(p1 As Integer)

        m_jobnum_aji = DGV_Aji("joo_jobnum_aji", p1).Value

        If m_jobnum_aji = 0 Then
            Return
        End If

        LB_Aji.Visible = True
        With LB_Aji
            .Items.Clear()
            .Items.Add("Display details for job " & m_jobnum_aji)
        End With


    End Sub

    ''' <summary>
    ''' The shared JobNumber is set before the detail form is recreated, so the new form opens on
    ''' the selected job.
    ''' </summary>
    Private Sub LB_Aji_Click(sender As Object, e As EventArgs) Handles LB_Aji.Click

        JobNumber = m_jobnum_aji
        EiFrmTemAnaJobInd.Close()
        EiFrmTemAnaJobInd = Nothing
        EiFrmTemAnaJobInd.Show()
    End Sub


    ''' <summary>
    ''' All five panels are hidden first, then the entry's text picks what to show. "Summary" shows
    ''' two panels, and text matching no case leaves every panel hidden, so these strings must equal
    ''' the list box items exactly.
    ''' </summary>
    Private Sub LB_Jw_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LB_Jw.SelectedIndexChanged

        Pan_Jw_Sum.Visible = False
        Pan_Jw_Rac.Visible = False
        Pan_Jw_Rcd.Visible = False
        Pan_Jw_ra.Visible = False
        Pan_Jp_Ki.Visible = False

        ' The handler assumes an entry is selected. SelectedIndex -1 would make the item lookup
        ' throw.
        Select Case LB_Jw.Items.Item(LB_Jw.SelectedIndex).ToString

            Case Is = "Summary"
                Pan_Jw_Sum.Visible = True
                Pan_Jp_Ki.Visible = True
            Case Is = "Risk analysis (Cost)"
                Pan_Jw_Rac.Visible = True
            Case Is = "Risk analysis (Delays)"
                Pan_Jw_Rcd.Visible = True
            Case Is = "Retention analysis"
                Pan_Jw_ra.Visible = True


        End Select

    End Sub

    ''' <summary>
    ''' The summary grid uses the same row-enter pattern as DGV_Aji, but keeps its own job number in
    ''' m_jobnum_jw_sum.
    ''' </summary>
    Private Sub Dgv_Jw_Sum_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_Jw_Sum.RowEnter

        Setup_Options_Jw_Sum(e.RowIndex)

    End Sub

    ''' <summary>
    ''' Works like Setup_Options_Aji on Dgv_Jw_Sum: a job number of 0 returns early, and any other
    ''' number becomes the single item in LB_Jw_Sum.
    ''' </summary>
    Private Sub Setup_Options_Jw_Sum(p1 As Integer)

        m_jobnum_jw_sum = Dgv_Jw_Sum("joo_jobnum_jw_sum", p1).Value

        If m_jobnum_jw_sum = 0 Then
            Return
        End If

        LB_Jw_Sum.Visible = True
        With LB_Jw_Sum
            .Items.Clear()
            .Items.Add("Display details for job " & m_jobnum_jw_sum)
        End With

    End Sub

    ''' <summary>
    ''' Opens the same job detail form as LB_Aji_Click, but for the job last entered in the summary
    ''' grid.
    ''' </summary>
    Private Sub LB_Jw_Sum_Click(sender As Object, e As EventArgs) Handles LB_Jw_Sum.Click
        JobNumber = m_jobnum_jw_sum
        EiFrmTemAnaJobInd.Close()
        EiFrmTemAnaJobInd = Nothing
        EiFrmTemAnaJobInd.Show()
    End Sub

End Class
