' Loads one job offer and the current team's record for it into m_dataset_db, then fills labels,
' grids and picture from those rows and stacks the panels by working out each Top and Height from
' the panel above. The job's tji_status decides which parts appear: the processing section for
' concluded bids, the performance section for started jobs, and neither for jobs not yet procured.
' JobNumber and g_tem_num must be set before the form loads, because every query is filtered by
' them. m_row_joo and m_row_tji are filled at load time and read again by the click handlers.
' Those handlers put values into globals such as JobNumber, g_mode_string, g_cli_name and
' g_cod_num, then recreate another form that reads them.
Partial Public Class EiFrmTemAnaJobInd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in order: fill the tables, stop if that fails, bind and fill the display, lay out the
    ''' panels by status, then open the section that fits the job's state. m_row_joo and m_row_tji
    ''' are set here and relied on by every later handler in this class.
    ''' </summary>
    Private Sub EiFrmTemAnaJobInd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim l_cpc As Integer
        Dim l_msg As String
        Dim l_result As Single
        Dim l_res2 As Integer
        Dim l_sql As String
        Dim l_rows() As System.Data.DataRow
        Dim l_first_period As Boolean

        ' Any failure here ends the load: a database error, or Rows(0) on an empty result, which
        ' throws because the row collection is empty. The message box is shown and the form closes
        ' before any binding or layout runs.
        Try

            '----------------------------------------------------------------------------------------------------------
            'Below, a dataset is filled up using the provided SQL statements
            '----------------------------------------------------------------------------------------------------------
            '  Filling the required dataset from the database and then
            '  populating the various tranding, visible and facilitating
            '  variables.
            '----------------------------------------------------------------------------------------------------------

            ' Countries
            l_sql = "Select * from countrys "
            m_dataAdapter_cou = New OleDb.OleDbDataAdapter(l_sql, Connection)
            m_dataAdapter_cou.Fill(m_dataset_db, "countrys")

            ' Jobs on offer
            l_sql = "select joo.*," & _
                    "       cou.*," & _
                    "       img.img_img " & _
                    "from jobs_on_offer as joo, countrys as cou, images as img " & _
                    "where joo.joo_jobnum = ?" & _
                    " and cou.cou_id = joo.cou_id" & _
                    " and img.img_id = cou.img_id"
            ' Inner join across job, country and image, so a job whose country or image row is
            ' missing returns no row, and Rows(0) below lands in the Catch.
            m_dataAdapter_joo = New OleDb.OleDbDataAdapter(l_sql, Connection)
            ' OleDb binds "?" markers by position, not by name, so the order of AddWithValue calls
            ' must match the order of the markers in the SQL.
            m_dataAdapter_joo.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            m_dataAdapter_joo.Fill(m_dataset_db, "jobs_on_offer")
            ' The first job row is kept for the whole form life; the client and design consultant
            ' buttons and the report menus read it again later.
            m_row_joo = m_dataset_db.Tables("jobs_on_offer").Rows(0)

            ' Job offer periods
            l_sql = "Select * from jobs_on_offer_period_details where joo_jobnum = ?" & _
                    " order by joop_per"
            m_dataAdapter_joop = New OleDb.OleDbDataAdapter(l_sql, Connection)
            m_dataAdapter_joop.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            m_dataAdapter_joop.Fill(m_dataset_db, "jobs_on_offer_period_details")

            ' Job offer risks
            l_sql = "select * from jobs_on_offer_risks where joo_jobnum = ?" & _
                    " order by joor_num"
            m_dataAdapter_joor = New OleDb.OleDbDataAdapter(l_sql, Connection)
            m_dataAdapter_joor.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            m_dataAdapter_joor.Fill(m_dataset_db, "jobs_on_offer_risks")

            ' Teams job identified
            l_sql = "Select * from teams_jobs_identified where tem_num = ?" & _
                    " and joo_jobnum = ?"
            ' Keyed by both team and job: tem_num fills the first "?" and joo_jobnum the second,
            ' so these two AddWithValue calls must stay in this order.
            m_dataAdapter_tji = New OleDb.OleDbDataAdapter(l_sql, Connection)
            m_dataAdapter_tji.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            m_dataAdapter_tji.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            m_dataAdapter_tji.Fill(m_dataset_db, "teams_jobs_identified")
            ' A team with no identified-job row for this job makes Rows(0) throw, which closes the
            ' form through the Catch.
            m_row_tji = m_dataset_db.Tables("teams_jobs_identified").Rows(0)

            ' Teams on going job
            l_sql = "Select * from teams_ongoing_jobs where tem_num = ?" & _
                    " and joo_jobnum = ?"
            m_dataAdapter_toj = New OleDb.OleDbDataAdapter(l_sql, Connection)
            m_dataAdapter_toj.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            m_dataAdapter_toj.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            ' This table may legitimately be empty; it is read only when the job has started, to
            ' find the last processed period.
            m_dataAdapter_toj.Fill(m_dataset_db, "teams_ongoing_jobs")

        Catch ex As Exception
            ' l_sql is reused here to hold the error text, built from the method name and the
            ' exception message.
            l_sql = _
               "Failed filling of the datastore in " & _
               "EiFrmTemAnaJobInd/EiFrmTemAnaJobInd_Load due to :-" & _
               g_crlf_twice & _
               ex.Message
            MsgBox(l_sql)
            Me.Close()
            Exit Sub
        End Try

        '----------------------------------------------------------------------------------------------------------
        '  Binding the various data sources to the data displaying objects
        '----------------------------------------------------------------------------------------------------------

        With BindingSource_Joo
            ' Binding happens only after the fills, so each source attaches to a table that
            ' already holds its rows.
            .DataSource = m_dataset_db
            .DataMember = "jobs_on_offer"
        End With

        With BindingSource_joop
            .DataSource = m_dataset_db
            .DataMember = "jobs_on_offer_period_details"
            ' Sorting on the binding source orders the view; the SQL ORDER BY fixes the row order
            ' only in the underlying table.
            .Sort = "joop_per"
        End With

        With BindingSource_Joor
            .DataSource = m_dataset_db
            .DataMember = "jobs_on_offer_risks"
            .Sort = "joor_num"
        End With

        ' Builds the caption from the job number and the team's status description, for example
        ' job 17 with "In progress" gives "Job 17  (In progress)".
        Me.Text = "Job " & JobNumber & "  (" & m_row_tji.Item("tji_statusdesc") & ")"

        'country
        Try
            ' The flag image is looked up in the resources by the job row's img_id; any exception
            ' during the lookup leaves the picture empty instead of failing the load.
            Pic_country_flag.Image = My.Resources.ResourceManager.GetObject(m_row_joo("img_id"))
        Catch ex As Exception
            Pic_country_flag.Image = Nothing
        End Try

        'periods
        TjiPerLabel.Text = CStr(m_row_tji("tji_per"))

        ' Location
        lblcou_name.Text = CStr(m_row_joo("cou_name"))
        LocationLabel.Text = CStr(m_row_joo("joo_loc"))

        ' Type
        lbljoo_typedesc.Text = CStr(m_row_joo("joo_typedesc"))

        ' Is the Bim model needed 
        Dim l_bim As Boolean = m_row_joo("joo_bimmodelused")
        ' Converted to Boolean in the line above, so this chooses between a fixed "Yes" and a
        ' fixed "No".
        If l_bim Then
            BimLabel.Text = "Yes"
        Else
            BimLabel.Text = "No"
        End If


        ' Size
        lbljoo_sizedesc.Text = CStr(m_row_joo("joo_sizedesc"))

        ' Approximate contract value
        lbljoo_approxval.Text = Format(m_row_joo("joo_approxval"), "###,##0")

        ' Duration
        DurationLabel.Text = m_row_joo("joo_dur") & " periods"

        ' Description
        lbljoo_desc.Text = CStr(m_row_joo("joo_desc"))

        ' Sector
        lbljoo_sectdesc.Text = m_row_joo("joo_sectdesc")

        ' Client details
        lblcli_name.Text = CStr(m_row_joo("cli_name"))
        ' The button's position comes from the label's width as it is now, so this line must
        ' follow the assignment of the client name above.
        Btn_Client_Details.Left = lblcli_name.Left + lblcli_name.Width + 3
        ' "###,##0" puts in thousands separators and always shows at least one digit: 1234567
        ' gives "1,234,567" and 0 gives "0".
        lbljoo_estbldcost.Text = Format(m_row_joo("joo_estbldcost"), "###,##0")
        lbljoo_estsitecost.Text = Format(m_row_joo("joo_estsitecost"), "###,##0")
        lbljoo_estlabman.Text = Format(m_row_joo("joo_estlabman"), "###,##0")


        ' One row per period of the job's duration: with a 23 px header, 22 px rows and joo_dur =
        ' 6, the height is 23 + 132 + 1 = 156.
        With ClDataGridView
            ' size the grid to fit one row per period
            .Height = .ColumnHeadersHeight + (m_row_joo("joo_dur") * .RowTemplate.Height) + 1

        End With
        ' Each panel is placed just below the one above it, so a change to the grid height moves
        ' every panel that follows.
        ClTecPanel.Top = ClDataGridView.Top + ClDataGridView.Height + 1
        ' A "BO" job hides the design panel and a "DB" job fills in its fee; any other type leaves
        ' the panel as designed.
        Select Case m_row_joo("joo_type")
            Case "BO"
                ClDcPanel.Visible = False
            Case "DB"
                ' design &build
                lbljoo_estdesfee.Text = Format(m_row_joo("joo_estdesfee"), "##0")
        End Select

        ' Worked out even when ClDcPanel is hidden, so ClPanel keeps its height for that space.
        ClDcPanel.Top = ClTecPanel.Top + ClTecPanel.Height + 2

        ClPanel.Height = ClDcPanel.Top + ClDcPanel.Height + 5

        'Job Offer Risks
        'Map booleans to string representation
        For Each l_row As DataGridViewRow In RrDataGridView.Rows
            ' The stored Boolean is turned into display text in a separate column; only True and
            ' False are matched, so any other value leaves the cell as it is.
            Select Case l_row.Cells("joor_bimredcost").Value
                Case True
                    l_row.Cells("bim_cost_reduction").Value = "Yes"
                Case False
                    l_row.Cells("bim_cost_reduction").Value = "No"
            End Select
        Next
        ' Sized to the actual risk count, unlike the period grid above, which is sized by
        ' duration: for example 4 risks at 22 px with a 23 px header gives 112.
        RrDataGridView.Height = RrDataGridView.ColumnHeadersHeight + _
                           (RrDataGridView.RowCount * RrDataGridView.RowTemplate.Height) + 1

        RrPanel.Height = RrDataGridView.Top + RrDataGridView.Height + 5
        ' The risk panel goes 10 px below the client panel, whose height was fixed only after
        ' ClDcPanel was placed.
        RrPanel.Top = ClPanel.Top + ClPanel.Height + 10


        ' Now for the processing section
        If m_row_tji.Item("tji_status") = "PROCUREMENT_UNSUCCESSFUL" Or _
           m_row_tji.Item("tji_status") = "IN_PROGRESS" Or _
           m_row_tji.Item("tji_status") = "COMPLETED" Then

            ' Only statuses with a finished bid reach this point: lost, in progress or completed.
            ' Other statuses leave the processing panels untouched.
            Select Case m_row_joo("joo_type")
                Case "BO"
                    Pan_Js_Proc_Dc.Visible = False
                    ' With the design consultant panel hidden, the bid section moves up into its
                    ' place so no gap is left.
                    Pan_Js_Proc_Bs.Top = Pan_Js_Proc_Dc.Top

                Case "DB"
                    ' design &build
                    lbljoo_estdesfee_bid.Text = Format(m_row_joo("joo_estdesfee"), "##0")
                    ' A cod_num of 0 means no design consultant; the name label and its button
                    ' then keep their designer defaults.
                    If m_row_tji("cod_num") <> 0 Then
                        lblcod_name_bid.Text = m_row_tji("tji_codname")
                        Btn_Design_Consultant_Details.Left = lblcod_name_bid.Left + _
                                                             lblcod_name_bid.Width + 2
                    End If

            End Select

            ' Costs
            lbljoo_estbldcost_bid.Text = Format(m_row_joo("joo_estbldcost"), "###,###,##0")
            lbljoo_estsitecost_bid.Text = Format(m_row_joo("joo_estsitecost"), "###,###,##0")

            ' Bid related ratios

            lbltji_oncost.Text = Format(m_row_tji("tji_oncost"), "###,###,##0")
            ' Markup and client relation are shown as stored, with no number formatting, unlike
            ' the cost figures around them.
            lbltji_markup.Text = m_row_tji("tji_markup")
            BidLabel.Text = Format(m_row_tji("tji_bid"), "###,###,##0")
            lbltji_clirelwhenbidding.Text = m_row_tji("tji_clirelwhenbidding")

            ' Bidding result

            Select Case m_row_tji.Item("tji_status")
                ' A lost bid shows the team's procurement comment and hides the ratio panel,
                ' because no value ratio applies.
                Case "PROCUREMENT_UNSUCCESSFUL"
                    lbl_bidding_result.Text = "Job lost due to '" & _
                                               m_row_tji.Item("tji_proccomment") & "'"
                    lbl_bidding_result.BackColor = Color.Red
                    lbl_bidding_result.ForeColor = Color.White
                    Pan_Bid_Ratios.Visible = False

                ' Because of the enclosing If, only IN_PROGRESS and COMPLETED reach here, and both
                ' count as a won job.
                Case Else
                    lbl_bidding_result.Text = "Job won"
                    lbl_bidding_result.BackColor = Color.Green
                    lbl_bidding_result.ForeColor = Color.White
                    lbl_valratio.Text = Format(m_row_tji.Item("tji_valratio"), "###,###,##0")
                    Pan_Bid_Ratios.Visible = True
            End Select


            ' Stacked from Pan_Js_Proc_Bs.Top as it now stands, so this must run after the "BO"
            ' move above.
            Pan_Js_Proc_Br.Top = Pan_Js_Proc_Bs.Top + Pan_Js_Proc_Bs.Height + 10
            Pan_Js_Proc_Bi.Top = Pan_Js_Proc_Br.Top + Pan_Js_Proc_Br.Height + 10

        End If

        ' The job details panel ends 10 px below the risk panel, and the outer suitability panel
        ' ends 10 px below that.
        JdPanel.Height = RrPanel.Top + RrPanel.Height + 10

        JsPanel.Height = JdPanel.Top + JdPanel.Height + 10


        ' Decides which section opens at the end of the load; it becomes True only for jobs in
        ' progress or completed.
        m_job_started = False
        Select Case m_row_tji.Item("tji_status")
            Case "COMPLETED", "IN_PROGRESS"
                m_job_started = True

                ' If the job is a 'build only' type then there is no design related
                ' profit or cost.
                If m_row_joo("joo_type") = "BO" Then
                    Pan_Jp_Dc.Visible = False
                End If

                ' Establishing the last processed period, that which has been entered
                ' into the tems on going jobs table
                m_last_processed_period = 0
                ' An empty filter with "toj_per desc" returns every row, highest period first, so
                ' the first row is the latest processed period; with no rows the value stays 0.
                l_rows = m_dataset_db.Tables("teams_ongoing_jobs").Select("", "toj_per desc")
                If l_rows.Count > 0 Then
                    m_last_processed_period = l_rows(0).Item("toj_per")
                End If

                ' Establishing the current project period and whether or not the job
                ' is currently overrunning
                l_msg = ""
                ' l_cpc, l_msg and l_first_period start empty and are read as results after this
                ' call; l_msg is not used again in this method.
                Call Current_Job_Period(TeamCpc, _
                                               m_row_tji.Item("tji_per"), _
                                               l_cpc, _
                                               l_msg, _
                                               l_first_period)
                m_job_overrun = False
                ' Overrun means the current period is past the planned duration: joo_dur = 8 with
                ' l_cpc = 9 sets the flag, while l_cpc = 8 does not.
                If l_cpc > m_row_joo("joo_dur") Then
                    m_job_overrun = True
                End If

                ' Summary information up to and including the current time is extracted
                ' allowing insight into the current status
                Call Extract_Job_Performance_Summary()

                ' Binding the summary data
                With Bindingsource_Ad
                    ' Binds to the "jobsummary" table that Extract_Job_Performance_Summary has
                    ' just built, so that call must come first.
                    .DataSource = m_analysis_data
                    .DataMember = "jobsummary"
                    .Sort = "ad_compper"
                End With
                ' On the first period no row is selected. Otherwise a blank first mode entry
                ' selects the last processed period, and any other value is turned into a period
                ' number with Val.
                If Not l_first_period Then
                    If g_mode_string(1, 1) = "" Then
                        Bindingsource_Ad.Position = Bindingsource_Ad.Find("ad_compper", m_last_processed_period)
                    Else
                        Bindingsource_Ad.Position = Bindingsource_Ad.Find("ad_compper", Val(g_mode_string(1, 1)))
                    End If
                End If

                ' "##0" shows whole numbers with no thousands separator.
                KiOneLabel.Text = "Total planned labour needed to complete the job is " & Format(m_row_joo("joo_estlabman"), "##0") & "."
                If Not m_job_overrun Then
                    ' The sector's name and its allowed percentage above plan both come from the
                    ' SectorStandards row for the job's sector.
                    KiTwoLabel.Text = "For a " & SectorStandards(m_row_joo("joo_sect"), 1) & _
                                    " job, the effective labour on site (after delays) cannot be " & _
                                    "more than " & SectorStandards(m_row_joo("joo_sect"), 5) & "% above the planned labour level for the period."
                Else
                    ' The second key-information bullet is hidden while the job is overrunning.
                    lbl_ki_2_bullet.Visible = False
                    KiTwoLabel.Visible = False
                End If


            ' For jobs that have not started, the menu and both section tabs are hidden, and the
            ' suitability panel moves up to where the tabs were.
            Case Else
                Menu_Main.Visible = False
                lbl_choice_js.Visible = False
                lbl_choice_jp.Visible = False
                JsPanel.Top = lbl_choice_js.Top

        End Select

        ' Jobs not yet procured have no processing section
        Select Case m_row_tji.Item("tji_status")
            ' Jobs still at or before procurement have no bid to show, so the processing panel is
            ' hidden and the outer panel shrinks to the job details width plus a margin.
            Case "NO_ATTEMPT_TO_PROCURE", "PROCUREMENT"

                lbl_choice_jp.Visible = False
                Pan_Js_Proc.Visible = False
                JsPanel.Width = JdPanel.Width + 6
        End Select

        'align the headers of the resultant data grids too
        'job/suitability
        ClDataGridView.Columns("joop_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Each column name must exist in its grid, because the string indexer returns Nothing for
        ' an unknown name and the call that follows would then throw.
        ClDataGridView.Columns("joop_estbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        ClDataGridView.Columns("joop_estsitecost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        ClDataGridView.Columns("joop_estlabman").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        ClDataGridView.Columns("joop_planpercomp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        RrDataGridView.Columns("joor_likelihooddesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        RrDataGridView.Columns("joor_impactcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Next for the  :-
        ' job/process
        Dgv_Results_Jp.Columns("ad_jobper").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' The performance grid headers are aligned even when that section stays hidden.
        Dgv_Results_Jp.Columns("ad_planlabman").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_planpercomp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_compper").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Jp.Columns("ad_totlaballoc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_inefflabdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_inefflabovermanning").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_efflab").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_actpercomp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_totprofit").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_profitpercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_cumultotprofit").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Jp.Columns("ad_cumulprofitpercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight


        ' Calls the tab handler directly, so the initial panel and window size follow the same
        ' path as a user click.
        If m_job_started Then
            lbl_choice_Click(lbl_choice_jp, EventArgs.Empty)
        Else
            lbl_choice_Click(lbl_choice_js, EventArgs.Empty)
        End If

    End Sub

    Private Sub Mnu_Management_Consultants_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Management_Consultants_Report.Click
        ' This is the default start of the 
        ' management consultant report given
        ' the fact that there can be no
        ' reporting period selected set up
        ' the global value of the reporting 
        ' period

        JobNumber = m_row_joo("joo_jobnum")
        ' Mode entries are set in pairs, a mode in the first column and a value in the second;
        ' only entry 3 is set to this job, and the rest are set to "[ALL]".
        g_mode_string(1, 1) = "FIXED"
        g_mode_string(1, 2) = "[ALL]"
        g_mode_string(2, 1) = "CHOICE"
        g_mode_string(2, 2) = "[ALL]"
        g_mode_string(3, 1) = "FIXED"
        g_mode_string(3, 2) = JobNumber
        g_mode_string(4, 1) = "CHOICE"
        g_mode_string(4, 2) = "[ALL]"
        g_mode_string(5, 1) = "CHOICE"
        g_mode_string(5, 2) = "[ALL]"

        ' Opening the respective forms
        EiFrmTemAnaMcr.Close()
        ' With a VB default form instance, setting it to Nothing disposes it and the next access
        ' creates a new one, so Show opens a fresh form that reads the globals just set.
        EiFrmTemAnaMcr = Nothing
        EiFrmTemAnaMcr.Show()

    End Sub


    Private Sub Mnu_Risk_Analysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Risk_Analysis.Click
        ' This function is essentially used upon selecting
        ' risk analysis from the management consultants
        ' report dropdown menu. It specifies both the mode
        ' for an additional parameter detemining the default
        ' starting situation when the delay risk analysis
        ' for job identified is first loaded

        JobNumber = m_row_joo("joo_jobnum")
        ' Only the first mode entry is set here; the risk form reads it together with JobNumber
        ' when it loads.
        g_mode_string(1, 1) = "DELAY"

        ' Opening the respective forms
        '----------------------------------------------------------------------------------
        EiFrmTemAnaJobIndRsk.Close()
        EiFrmTemAnaJobIndRsk = Nothing
        EiFrmTemAnaJobIndRsk.Show()

    End Sub


    ''' <summary>
    ''' Both tab labels share this handler, and sender must be one of them because it is cast to
    ''' Label and matched by name.
    ''' </summary>
    Private Sub lbl_choice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_choice_jp.Click, lbl_choice_js.Click
        ' Sub acting as a basic two way switch between the job
        ' suitability and job performance sections.

        Dim l_pan As Panel
        Dim l_lbl As Label
        l_lbl = sender

        ' Both tabs are reset to the unselected colours and both panels hidden, then only the
        ' clicked tab is highlighted and its panel shown.
        lbl_choice_js.ForeColor = Color.Black
        lbl_choice_js.BackColor = Color.FromArgb(206, 200, 170)
        lbl_choice_jp.ForeColor = Color.Black
        lbl_choice_jp.BackColor = Color.FromArgb(206, 200, 170)
        JsPanel.Visible = False
        Pan_Jp.Visible = False

        l_lbl.ForeColor = Color.White
        l_lbl.BackColor = Color.FromArgb(107, 99, 61)

        Select Case l_lbl.Name
            Case "lbl_choice_js"
                l_pan = JsPanel

            Case "lbl_choice_jp"
                l_pan = Pan_Jp
        End Select
        l_pan.Visible = True

        ' The window is resized to the shown panel only in the normal state: the width is its
        ' right edge plus 15 and the height its bottom plus 45.
        If Not (WindowState = FormWindowState.Maximized Or WindowState = FormWindowState.Minimized) Then
            Me.Width = l_pan.Left + l_pan.Width + 15
            Me.Height = l_pan.Top + l_pan.Height + 45
        End If


    End Sub

    Private Sub Btn_Client_Details_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Client_Details.Click
        ' The client details form reads the client name from this global, so it is set before that
        ' form is recreated.
        g_cli_name = m_row_joo("cli_name")

        ' Opening the respective forms
        EiFrmTemDspIndCli.Close()
        EiFrmTemDspIndCli = Nothing
        EiFrmTemDspIndCli.Show()

    End Sub

    Private Sub Btn_Design_Consultant_Details_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Design_Consultant_Details.Click


        ' The consultant number is read straight from the team row; the button is placed beside
        ' the name only when this is not 0.
        g_cod_num = m_row_tji("cod_num")

        EiFrmTemDspIndCon.Close()
        EiFrmTemDspIndCon = Nothing
        EiFrmTemDspIndCon.Show()
    End Sub
End Class
