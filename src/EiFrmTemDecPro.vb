' Backs a form for viewing and making a team's procurement decisions for one period at a time. On
' load it fills one DataSet from several tables, plus a read-only joined table called tdp_v that
' combines each decision row with job, client and country details. Change_Period, Display_Data and
' Setup_Options then filter and refresh the two grids and the option list boxes for the chosen
' period and job. Clicks on the option lists change the in-memory decision rows or open other
' forms that share the same DataSet. Only the procurement and risk decision tables are written
' back, and only when the form closes.
Imports System.Data.OleDb

Public Class EiFrmTemDecPro

    ''' <summary>
    ''' Holds every table this form reads, and it is also handed to the bid form through g_dataset.
    ''' Edits made there therefore land in the same rows that FormClosing saves.
    ''' </summary>
    Private m_dataset_db As New DataSet
    Private m_myBuilder_tdp_u As OleDbCommandBuilder
    Private m_myBuilder_tdr As OleDbCommandBuilder
    Private m_dataAdapter_joo As OleDbDataAdapter
    Private m_dataAdapter_joor As OleDbDataAdapter
    Private m_dataAdapter_tdg As OleDbDataAdapter
    Private m_dataAdapter_tdp_u As OleDbDataAdapter
    ''' <summary>
    ''' Fills tdp_v, a multi-table join used only for display. It is never passed to Update.
    ''' </summary>
    Private m_dataAdapter_tdp_v As OleDbDataAdapter
    Private m_dataAdapter_tdr As OleDbDataAdapter

    ''' <summary>
    ''' The teams_decisions_general row for the period on screen. Display_Data resets it on every
    ''' refresh.
    ''' </summary>
    Private m_row_tdg As DataRow

    Private m_data_ok As Boolean
    ''' <summary>
    ''' True only when the period shown is the team's current period and the period is still open
    ''' for decisions. Display_Data uses it to enable or disable the decision panel.
    ''' </summary>
    Private m_dec_mode_edit As Boolean
    ''' <summary>
    ''' The period last displayed. Change_Period compares against it to skip redrawing when the same
    ''' period is chosen again. Load sets it to 0 so the first call always redraws.
    ''' </summary>
    Private m_old_dec_per As Integer
    ''' <summary>
    ''' Job number of the decision row most recently entered in DGV_Results_U. The option click
    ''' handlers read it.
    ''' </summary>
    Private m_jobnum As Integer

    ''' <summary>
    ''' Loads all data, binds the grids, builds one menu entry per period and then displays
    ''' g_dec_per. If any fill fails, the form closes before any binding or menu setup runs.
    ''' </summary>
    Private Sub EiFrmTemDecPro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        ' Set up all the datasets

        Dim l_str_select As String
        Try

            ' Fill the adapters for updating database tables
            ' Fill the data adapters for the data editing
            ' - required for the joo_jobnum control

            l_str_select = "select * from jobs_on_offer"
            ' jobs_on_offer and jobs_on_offer_risks are loaded in full, not filtered by team.
            m_dataAdapter_joo = New OleDb.OleDbDataAdapter(l_str_select, Connection)
            m_dataAdapter_joo.Fill(m_dataset_db, "jobs_on_offer")

            l_str_select = "select * from jobs_on_offer_risks"
            m_dataAdapter_joor = New OleDb.OleDbDataAdapter(l_str_select, Connection)
            m_dataAdapter_joor.Fill(m_dataset_db, "jobs_on_offer_risks")

            ' The three decision tables are filtered by g_tem_num, so Update later writes back
            ' only this team's rows.
            l_str_select = "select * from teams_decisions_general where tem_num = " & g_tem_num
            m_dataAdapter_tdg = New OleDb.OleDbDataAdapter(l_str_select, Connection)
            m_dataAdapter_tdg.Fill(m_dataset_db, "teams_decisions_general")

            l_str_select = "select * from teams_decisions_procurement where tem_num = " & g_tem_num
            m_dataAdapter_tdp_u = New OleDb.OleDbDataAdapter(l_str_select, Connection)
            m_dataAdapter_tdp_u.Fill(m_dataset_db, "teams_decisions_procurement")

            l_str_select = "select * from teams_decisions_risks where tem_num = " & g_tem_num
            m_dataAdapter_tdr = New OleDb.OleDbDataAdapter(l_str_select, Connection)
            m_dataAdapter_tdr.Fill(m_dataset_db, "teams_decisions_risks")

            ' Inner join by listing the tables in the FROM clause. A procurement row whose job,
            ' client or country has no match is left out of tdp_v, and then has no job details in
            ' the display grid.
            l_str_select = "select " & _
                            "tdp.tdp_per, " & _
                            "       joo.joo_jobnum, " & _
                            "       joo.joo_type, " & _
                            "       joo.joo_bimmodelused, " & _
                            "       joo.joo_sizedesc, " & _
                            "       joo.joo_approxval, " & _
                            "       joo.joo_dur, " & _
                            "       joo.joo_desc, " & _
                            "       joo.joo_loc, " & _
                            "       joo.joo_sect, " & _
                            "       joo.joo_sectdesc, " & _
                            "       joo.joo_numpotbiddersly, " & _
                            "       cli.*, " & _
                            "       cou.cou_name " & _
                            "from teams_decisions_procurement as tdp, " & _
                            "jobs_on_offer as joo, " & _
                            "clients as cli, " & _
                            "countrys as cou " & _
                            "where tdp.tem_num = " & g_tem_num & _
                            " and joo.joo_jobnum = tdp.joo_jobnum " & _
                            "and cli.cli_name = joo.cli_name " & _
                            "and cou.cou_id = joo.cou_id"
            m_dataAdapter_tdp_v = New OleDb.OleDbDataAdapter(l_str_select, Connection)
            m_dataAdapter_tdp_v.Fill(m_dataset_db, "tdp_v")

        Catch ex As Exception
            ' The message joins a fixed text, g_crlf_twice and the exception text. After it is
            ' shown, the form closes and setup stops.
            l_str_select = "Failed filling of the datastore in EiFrmTemDecPro/EiFrmTemDecPro_Load due to :-" & g_crlf_twice _
            & ex.Message
            MsgBox(l_str_select)
            Me.Close()
            Exit Sub
        End Try

        ' Set up the reporting binding source
        BindingSource_Tdp_V.DataSource = m_dataset_db
        ' Both binding sources are sorted by job number, so the display grid and the decision grid
        ' list jobs in the same order.
        BindingSource_Tdp_V.DataMember = "tdp_v"
        BindingSource_Tdp_V.Sort = "joo_jobnum asc"

        ' Set up the decisions binding source
        Bindingsource_Tdp_U.DataSource = m_dataset_db
        Bindingsource_Tdp_U.DataMember = "teams_decisions_procurement"
        Bindingsource_Tdp_U.Sort = "joo_jobnum asc"

        ' Add period specific information to the menu
        Dim l_str_select_2 As String
        Dim l_ind_menu As ToolStripItem
        ' Builds one menu item for each period from 1 to TeamCpc. The item text has the form
        ' "Period n in the ... (status)", and Mnu_Change_Period_Click later reads n back out of
        ' that text.
        For l_ind_period As Integer = 1 To TeamCpc

            l_str_select = ""
            Text_To_Int_Conversion(l_str_select, l_ind_period, 1, "PERIOD_STATUS_LONG")
            l_str_select_2 = "Completed"
            ' The last period is marked Active unless g_compstat is 2 and g_tem_eycomp is set.
            ' Change_Period uses the same test to decide edit mode.
            If l_ind_period = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then
                l_str_select_2 = "Active"
            End If
            l_str_select = "Period " & l_ind_period & " in the " & l_str_select & " (" & l_str_select_2 & ")"
            ' Items are added at run time, so their Click handler is attached here rather than by
            ' a Handles clause.
            l_ind_menu = Mnu_Change_Period.DropDownItems.Add(l_str_select)
            AddHandler l_ind_menu.Click, AddressOf Mnu_Change_Period_Click

        Next l_ind_period
        ' Display the data
        m_old_dec_per = 0
        ' Because m_old_dec_per was just set to 0, this call always fills the grids and captions.
        Change_Period(g_dec_per)

        ' Set the column headers
        Dgv_Results_V.Columns("joo_jobnum_v").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_V.Columns("joo_type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_V.Columns("bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_V.Columns("joo_sizedesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_V.Columns("joo_approxval").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_V.Columns("joo_dur").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        DGV_Results_U.Columns("joo_jobnum_u").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_U.Columns("Submitted").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_U.Columns("tdp_bid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' Runs on every close, including the close after a failed load. It clears g_dec_per and
    ''' re-enables the decisions menu on EiFrmTemMnu before saving.
    ''' </summary>
    Private Sub EiFrmTemDecPro_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Set Period to zero
        g_dec_per = 0

        ' Turn the menu on
        EiFrmTemMnu.Mnu_Making_Decisions.Enabled = True

        ' Update the tables with the data editing

        Try
            ' EndEdit commits any cell still being edited into its DataRow. Without it, the last
            ' change typed into the grid would not be part of the update.
            Bindingsource_Tdp_U.EndEdit()
            ' The command builder generates the insert, update and delete commands from the
            ' adapter's single-table select * query, which Update then uses.
            m_myBuilder_tdp_u = New OleDbCommandBuilder(m_dataAdapter_tdp_u)
            ' Writes only the rows changed since the fill. Any error is reported, but the form
            ' still closes, so unsaved changes are lost.
            m_dataAdapter_tdp_u.Update(m_dataset_db, "teams_decisions_procurement")

            m_myBuilder_tdr = New OleDbCommandBuilder(m_dataAdapter_tdr)
            m_dataAdapter_tdr.Update(m_dataset_db, "teams_decisions_risks")

        Catch ex As Exception
            MsgBox("failed to update database in EiFrmTemDecPro/EiFrmTemDecPro_FormClosing")
        End Try


    End Sub

    ''' <summary>
    ''' Handles both the parent Mnu_Change_Period item and each period item added in Load. The
    ''' parent's own click is ignored by checking its name.
    ''' </summary>
    Private Sub Mnu_Change_Period_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Change_Period.Click

        Dim l_counter As Integer

        ' Convert the text to the period
        Dim l_str_pointer_1 As Integer
        Dim l_str_pointer_2 As Integer ' To denote the end of the string

        Dim l_ind_dropdown As ToolStripDropDownItem = sender

        ' Set the string pointers
        If l_ind_dropdown.Name = "Mnu_Change_Period" Then
            GoTo InitialiseErrorExit
        End If

        ' Reads the period number between "Period " and " in the". For "Period 3 in the ...",
        ' InStr gives 1 and 9, so l_str_pointer_2 is 8 and Mid(text, 8, 8 - 1 - 6 = 1) returns
        ' "3". For period 12, the length works out as 2.
        l_str_pointer_1 = InStr(l_ind_dropdown.Text, "Period ")
        l_str_pointer_2 = InStr(l_ind_dropdown.Text, " in the") - 1

        ' extract the period number from the string
        l_counter = CInt(Mid(l_ind_dropdown.Text, l_str_pointer_1 + 7, l_str_pointer_2 - l_str_pointer_1 - 6))

        ' Change the period to the new value
        Change_Period(l_counter)

InitialiseErrorExit:

    End Sub

    ''' <summary>
    ''' Opens one of two information forms, chosen by the Name of the clicked menu item.
    ''' </summary>
    Private Sub Mnu_Key_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Key_Information_Ci.Click, _
        Mnu_Key_Information_Ip.Click

        Dim l_ind_component As String

        ' Identify the information displayed
        Dim l_ind_dropdown As ToolStripDropDownItem = sender
        l_ind_component = l_ind_dropdown.Name

        Select Case l_ind_component

            Case "Mnu_Key_Information_Ip"
                g_mode_string(1, 1) = "PRO"
                ' Closing the form and then setting its default instance to Nothing means the next
                ' reference creates a fresh form, so Show opens a new copy. The "PRO" value in
                ' g_mode_string is set first so the new form sees it.
                EiFrmTemIiPar.Close()
                EiFrmTemIiPar = Nothing
                EiFrmTemIiPar.Show()

            Case "Mnu_Key_Information_Ci"
                EiFrmTemDspAllCli.Close()
                EiFrmTemDspAllCli = Nothing
                EiFrmTemDspAllCli.Show()

        End Select

    End Sub

    ''' <summary>
    ''' Opens the procurement help page in the default browser.
    ''' </summary>
    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Help.Click

        Dim webAddress As String = "http://www.simulation-help.example/ei_learningzone_makingdecisions_procurement.aspx"

        Try
            ' Process.Start with a web address passes it to the system's default handler. Any
            ' failure is caught and reported with a message.
            Process.Start(webAddress)
        Catch ex As Exception
            MsgBox("Could not start the default browser")
        End Try

    End Sub

    ''' <summary>
    ''' Switches the form to period p1. It sets g_dec_per and the edit mode, redraws through
    ''' Display_Data, and updates the caption. Choosing the period already shown does nothing.
    ''' </summary>
    Private Sub Change_Period(ByVal p1 As Integer)

        ' Towards the start of the game change periods was used to toggle between pages
        ' now this has been phased out and is only active during the active / start period
        ' decision making mode (i.e. all other toggles are switched off)

        Dim l_str_period_status As String
        Dim l_str_decmode As String

        ' Set a flag to denote whether changing the period is valid and for how long
        Dim l_ok_to_change As Boolean = False
        ' Case 0 covers the first call from Load. Case p1 exits when the requested period is
        ' already displayed. Every other value allows the change.
        Select Case m_old_dec_per
            Case 0
                l_ok_to_change = True
            Case p1
                GoTo InitialiseErrorExit
            Case Else
                l_ok_to_change = True
        End Select

        If l_ok_to_change Then

            ' g_dec_per is set first because Display_Data filters all rows by it.
            g_dec_per = p1
            m_dec_mode_edit = False

            ' Check whether the decision mode is in edit mode
            ' Complete but not EY decisions can be changed and the last period is 
            ' always active
            If g_dec_per = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then
                m_dec_mode_edit = True
            End If

            ' m_dec_mode_edit must be set before this call, since Display_Data enables or hides
            ' controls from it.
            Display_Data()

            ' Change the screen captions
            l_str_period_status = ""
            Text_To_Int_Conversion(l_str_period_status, g_dec_per, 1, "PERIOD_STATUS_LONG")
            l_str_decmode = "REVIEWING"
            ' The same condition as the edit-mode test above, so the caption reads MAKING exactly
            ' when the panel is enabled.
            If g_dec_per = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then
                l_str_decmode = "MAKING"
            End If
            l_str_period_status = l_str_decmode & " Procurement decisions for period " & g_dec_per & " in the " & l_str_period_status
            Me.Text = l_str_period_status

            ' Keep the old period number to test against
            m_old_dec_per = g_dec_per

        End If

InitialiseErrorExit:

    End Sub

    ''' <summary>
    ''' Refreshes the screen for g_dec_per. It filters both grids to that period, sets up the
    ''' options for the current decision row, fills the capacity labels from the period's general
    ''' row, converts the Boolean columns to Yes or No text, and sets edit mode on or off.
    ''' </summary>
    Private Sub Display_Data()

        LB_Options_Job_Details.Visible = False
        LB_Options_Client_Details.Visible = False
        LB_Options_Bid.Visible = False
        LB_Options_Set_Bid.Visible = False

        ' Find the current tdg row
        Dim l_str_select As String

        l_str_select = "tdg_per = " & g_dec_per
        Dim l_drow_selected() As DataRow
        l_drow_selected = m_dataset_db.Tables("teams_decisions_general").Select(l_str_select)
        ' Expects a teams_decisions_general row for the period. If Select returns an empty array,
        ' indexing element 0 throws.
        m_row_tdg = l_drow_selected(0)

        'Filter the bindingsource to display only this iteration
        l_str_select = "tdp_per = " & g_dec_per
        ' Both filters use tdp_per, which exists in the joined tdp_v table and in
        ' teams_decisions_procurement alike.
        BindingSource_Tdp_V.Filter = l_str_select
        'Filter the second bindingsource to display only this iteration
        l_str_select = "tdp_per = " & g_dec_per
        Bindingsource_Tdp_U.Filter = l_str_select

        ' Set up the tables using the current table row
        If Bindingsource_Tdp_U.Count <> 0 Then Setup_Options(Bindingsource_Tdp_U.Position)

        ' Procurement Restrictions
        ' Set the labels to display the total number of jobs that can be won
        lbltdg_initnumongoingjobs.Text = m_row_tdg("tdg_initnumongoingjobs")
        lbltdg_maxnumongoingjobs.Text = m_row_tdg("tdg_maxnumongoingjobs")
        ' Jobs that can still be won are the maximum ongoing jobs minus the initial ongoing jobs.
        ' For example, 8 minus 5 gives 3.
        lbl_maxnumjobscanbewon.Text = m_row_tdg("tdg_maxnumongoingjobs") - m_row_tdg("tdg_initnumongoingjobs")

        ' Set the labels to display the max amount of work that can be won
        Dim l_amount_workcanbewon As Single
        Dim l_capbse_eval As Single
        Dim l_workload_forward_max As Single

        InitialForwardWorkloadValue.Text = Format(m_row_tdg("tdg_initfwdwrk"), "###,###,##0")
        ' Final capital base is the initial value plus the increase minus the reduction. The
        ' maximum forward workload is that figure times tdg_maxfwdwrkcbmult. For example,
        ' (1,000,000 + 200,000 - 100,000) × 3 = 3,300,000. Subtracting an initial forward workload
        ' of 2,000,000 leaves 1,300,000 that can still be won.
        l_capbse_eval = m_row_tdg("tdg_initcapbseval") + m_row_tdg("tdg_inccapbse") - m_row_tdg("tdg_redcapbse")
        lbl_finalcapbseval.Text = Format(l_capbse_eval, "###,###,##0")
        l_workload_forward_max = l_capbse_eval * m_row_tdg("tdg_maxfwdwrkcbmult")
        lbl_timescapitalbase.Text = "(" & m_row_tdg("tdg_maxfwdwrkcbmult") & " x capital base)"
        lbl_maxworkload.Text = Format(l_workload_forward_max, "###,###,##0")
        l_amount_workcanbewon = l_workload_forward_max - m_row_tdg("tdg_initfwdwrk")
        ' With the "###,###,##0" format, 1300000 shows as 1,300,000 and 0 shows as 0.
        lbl_valueofworkcanbewon.Text = Format(l_amount_workcanbewon, "###,###,##0")

        ' Display boolean values as yes and no
        ' Datagrid view V
        Dim l_conposvalue As Object
        For Each Row As DataGridViewRow In Dgv_Results_V.Rows
            l_conposvalue = Row.Cells("joo_bimmodelused").Value
            ' Copies the Boolean source column into a separate text column as Yes or No. A value
            ' that is neither True nor False leaves the text cell unchanged.
            If l_conposvalue = True Then
                Row.Cells("bimmodelused").Value = "Yes"
            ElseIf l_conposvalue = False Then
                Row.Cells("bimmodelused").Value = "No"
            End If
        Next

        For Each Row As DataGridViewRow In DGV_Results_U.Rows
            l_conposvalue = Row.Cells("tdp_submitted").Value
            If l_conposvalue = True Then
                Row.Cells("submitted").Value = "Yes"
            ElseIf l_conposvalue = False Then
                Row.Cells("submitted").Value = "No"
            End If
        Next

        ' Enable / disable the fields based on status
        If Not m_dec_mode_edit Then
            Mnu_Key_Information.Visible = False
            Mnu_Help.Visible = False
            Dgv_Results_V.ClearSelection()
            DGV_Results_U.ClearSelection()
            LB_Options_Job_Details.Visible = False
            LB_Options_Bid.Visible = False
            LB_Options_Set_Bid.Visible = False
            ' In review mode, disabling Pan_Decisions and hiding the option lists stops any
            ' decision from being changed for a past or closed period.
            Pan_Decisions.Enabled = False
        ElseIf m_dec_mode_edit = True Then
            Mnu_Key_Information.Visible = True
            Mnu_Help.Visible = True
            Pan_Decisions.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each row entered in the decision grid refreshes the options for that row.
    ''' </summary>
    Private Sub Dgv_Results_U_Rowenter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Results_U.RowEnter

        Setup_Options(e.RowIndex)

    End Sub
    ''' <summary>
    ''' Sets m_jobnum from grid row p1 and rebuilds the option lists for that job. The Bid list
    ''' offers the opposite of the current tdp_submitted value, and Update bid appears only for a
    ''' job already submitted. It also moves the display grid to the same job.
    ''' </summary>
    Private Sub Setup_Options(ByVal p1 As Integer)

        ' The row index p1 comes either from RowEnter or from the binding source position.
        m_jobnum = DGV_Results_U.Item("joo_jobnum_u", p1).Value

        ' A job number of 0 stops the setup, so the option lists stay hidden.
        If m_jobnum = Nothing Then GoTo InitialiseErrorExit

        LB_Options_Job_Details.Visible = True
        LB_Options_Client_Details.Visible = True
        LB_Options_Bid.Visible = True

        With LB_Options_Job_Details
            .Items.Clear()
            .Items.Add("Display details for job " & m_jobnum)
        End With

        With LB_Options_Client_Details
            .Items.Clear()
            .Items.Add("Display client details")
        End With

        With LB_Options_Bid
            .Items.Clear()
            Dim l_con_poscomp As Object
            l_con_poscomp = DGV_Results_U.Item("tdp_submitted", p1).Value
            ' A job already bid for offers "No", which withdraws the bid. Any other value offers
            ' "Yes", which starts one. LB_Options_Bid_Click acts on whichever text is selected.
            If l_con_poscomp = True Then
                .Items.Add("No")
            Else
                .Items.Add("Yes")
            End If
        End With

        LB_Options_Set_Bid.Visible = False
        With LB_Options_Set_Bid
            .Items.Clear()
            Dim l_con_poscomp As Object
            l_con_poscomp = DGV_Results_U.Item("tdp_submitted", p1).Value
            If l_con_poscomp = True Then
                .Items.Add("Update bid")
                LB_Options_Set_Bid.Visible = True
            End If
        End With

        ' Display the updated positins on the screeen

        Try
            ' Keeps the display grid on the same job as the decision grid. If Find or the position
            ' change throws, the exception is ignored so the option lists stay as set.
            BindingSource_Tdp_V.Position = BindingSource_Tdp_V.Find("joo_jobnum", m_jobnum)
        Catch ex As Exception

        End Try

InitialiseErrorExit:

    End Sub

    ''' <summary>
    ''' Passes the job number through the shared JobNumber variable, then reopens the job analysis
    ''' form from a new instance.
    ''' </summary>
    Private Sub LB_Options_Job_Details_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Job_Details.Click

        JobNumber = m_jobnum
        EiFrmTemAnaJobInd.Close()
        EiFrmTemAnaJobInd = Nothing
        EiFrmTemAnaJobInd.Show()

    End Sub

    Private Sub LB_Options_Client_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Client_Details.Click

        ' The client name is read from the display grid at the display binding position.
        ' Setup_Options has already moved that position to the selected job.
        g_cli_name = Dgv_Results_V.Item("cli_name", BindingSource_Tdp_V.Position).Value
        EiFrmTemDspIndCli.Close()
        EiFrmTemDspIndCli = Nothing
        EiFrmTemDspIndCli.Show()

    End Sub

    ''' <summary>
    ''' Applies a Yes or No bid choice to the current job. Yes may be refused when the client
    ''' relationship rule applies. Otherwise it marks the row submitted and opens the bid form
    ''' modally. No clears the row's bid figures and the job's risk contingencies. The screen is
    ''' then redrawn and put back on the job.
    ''' </summary>
    Private Sub LB_Options_Bid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Bid.Click

        Dim l_str_select As String
        Dim l_str_domessagebox As String
        Dim l_drow_selected() As DataRow
        Dim l_min_client_relationship_level As Integer
        Dim l_client_relationship_desc As String
        Dim l_client_relationship_period As Integer
        Dim l_data_set_client_decisions As New DataSet

        ' The job number is saved before Display_Data runs, because the refresh can change
        ' m_jobnum through Setup_Options. When m_jobnum is unchanged, the position is moved to the
        ' last row before Find returns it to this job, so the current row changes.
        Dim l_last_cur_job_num As Integer = m_jobnum
        ' A click that lands outside any list item leaves SelectedIndex at -1 and changes nothing.
        If LB_Options_Bid.SelectedIndex < 0 Then Exit Sub
        Dim l_bidyesno As String = LB_Options_Bid.Items(LB_Options_Bid.SelectedIndex).ToString

        ' Set the linked joo table rows
        l_str_select = "tdp_per = " & g_dec_per & " and joo_jobnum = " & m_jobnum
        ' Assumes one decision row per period and job, plus a matching tdp_v row. Element 0 of
        ' each array is used.
        l_drow_selected = m_dataset_db.Tables("teams_decisions_procurement").Select(l_str_select)
        Dim l_row_tdp As DataRow = l_drow_selected(0)
        l_str_select = "joo_jobnum = " & m_jobnum
        l_drow_selected = m_dataset_db.Tables("tdp_v").Select(l_str_select)
        Dim l_row_tdp_v_joo As DataRow = l_drow_selected(0)

        ' Identify whether the client needs to be contacted 

        Select Case l_bidyesno
            ' Check if procurement relationship is regarded as important by client
            ' if so do the following checks
            Case "Yes"
                ' The relationship check runs only for clients that mark the procurement
                ' relationship as important.
                If l_row_tdp_v_joo("cli_procrelimportant") = True Then
                    ' Get the new client relationship according to the latest decisions
                    Extract_Client_History(l_data_set_client_decisions, g_tem_num, l_row_tdp_v_joo("cli_name"), g_client_relationship_factor, g_client_relationship_desc)
                    ' Bidding is refused once the current period reaches cli_procrelper and the
                    ' team's relationship factor is below the minimum for cli_procreldesc. For
                    ' example, with cli_procrelper 3, period 4, factor 2 and minimum 3, the
                    ' message is shown and nothing changes.
                    l_client_relationship_period = l_row_tdp_v_joo("cli_procrelper")
                    l_client_relationship_desc = l_row_tdp_v_joo("cli_procreldesc")

                    ' Get minimum client relationship level
                    Extract_Client_Relationship_Minimum_Factor(l_client_relationship_desc, l_min_client_relationship_level)

                    ' Test whether the client relationship is good enough to go for a tender
                    If g_dec_per >= l_client_relationship_period And g_client_relationship_factor < l_min_client_relationship_level Then
                        l_str_domessagebox = "From the beginning of period " & l_client_relationship_period & " onwards the relationship with the client needs to be at least " _
                        & l_client_relationship_desc & " to be able to bid for the job." & g_crlf_twice _
                        & "Display the client details for further information."
                        MessageBox.Show(l_str_domessagebox, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If

                'Amend the table to set the flag to true
                l_row_tdp("tdp_submitted") = True

                'Display the bid page
                JobNumber = m_jobnum
                ' The bid form receives the job through JobNumber and this form's DataSet through
                ' g_dataset. ShowDialog blocks until it closes, so the redraw below shows its
                ' edits.
                g_dataset = m_dataset_db
                EiFrmTemDecProBid.Close()
                EiFrmTemDecProBid = Nothing
                EiFrmTemDecProBid.ShowDialog()
            ' Any selected text other than "Yes" withdraws the bid.
            Case Else

                ' 1. amend the table to set the flag to zero
                l_row_tdp("tdp_submitted") = False

                l_row_tdp("tdp_submitted") = False

                ' Set the codums to 0

                l_row_tdp("cod_num") = 0
                ' Clears the code and every cost and bid figure on the decision row, so a
                ' withdrawn job keeps no earlier bid values.
                l_row_tdp("tdp_reqcodname") = ""
                l_row_tdp("tdp_oncost") = 0
                l_row_tdp("tdp_oncostrisk") = 0
                l_row_tdp("tdp_oncostprjman") = 0
                l_row_tdp("tdp_markup") = 0
                l_row_tdp("tdp_bid") = 0

                ' Set the mitigation level to 0 for all the risks

                l_str_select = "tdr_per = " & g_dec_per & " and joo_jobnum = " & m_jobnum
                Dim l_drow_selected_risk() As DataRow
                ' Contingency is set to zero on every risk row of this job in the current period.
                ' An empty match leaves the loop with nothing to do.
                l_drow_selected_risk = m_dataset_db.Tables("teams_decisions_risks").Select(l_str_select)
                For Each Row As DataRow In l_drow_selected_risk
                    Row("tdr_contingency") = 0
                Next

        End Select

        ' 2. Update the data on the screen
        Display_Data()

        ' 3. set the position to the last job

        If m_jobnum = l_last_cur_job_num Then Bindingsource_Tdp_U.MoveLast()

        ' 4. Reset the datagridposition to the right

        Bindingsource_Tdp_U.Position = Bindingsource_Tdp_U.Find("joo_jobnum", l_last_cur_job_num)

    End Sub

    ''' <summary>
    ''' Reopens the bid form for the current job, which is already submitted, sharing this form's
    ''' DataSet. The form is modal, as in the Yes path of LB_Options_Bid_Click.
    ''' </summary>
    Private Sub LB_Options_Set_Bid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Set_Bid.Click

        JobNumber = m_jobnum
        g_dataset = m_dataset_db
        EiFrmTemDecProBid.Close()
        EiFrmTemDecProBid = Nothing
        EiFrmTemDecProBid.ShowDialog()

    End Sub


End Class
