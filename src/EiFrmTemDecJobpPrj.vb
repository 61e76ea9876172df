Imports System.Data.OleDb

''' <summary>
''' Decision form for one team's project managers in the current period. Choices live in the
''' in-memory dataset and are written to the database only when the form closes.
''' </summary>
Public Class EiFrmTemDecJobpPrj

    'Declarations and constants
    Dim m_dataset_db As New DataSet

    'commandbuilder
    Dim m_myBuilder_tdip As OleDbCommandBuilder
    Dim m_myBuilder_tdo As OleDbCommandBuilder

    'Create three OleDbDataAdapter objects
    Dim m_dataAdapter_prd As OleDbDataAdapter
    Dim m_dataAdapter_tdip As OleDbDataAdapter
    Dim m_dataAdapter_tdo As OleDbDataAdapter

    'other variables
    Dim m_data_ok As Boolean
    Dim m_dec_mode_edit As Boolean
    Dim m_old_dec_per As Integer
    Dim m_prd_num_tdip_a As Integer
    Dim m_prd_num_tdo As Integer
    Dim m_jobnum As Integer
    Dim m_njip As Integer

    Private Sub EiFrmTemDecJobpPrj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        'catch any database exceptions when filling the dataset and related dataadapters
        Dim ex As System.Exception
        Dim sql As String

        Try
            sql = "select * from project_managers_details"
            m_dataAdapter_prd = New OleDbDataAdapter(sql, Connection)
            m_dataAdapter_prd.Fill(m_dataset_db, "project_managers_details")

            sql = "select * from teams_decisions_idle_project_manager_pool where tem_num = ?"
            m_dataAdapter_tdip = New OleDbDataAdapter(sql, Connection)
            ' OLE DB uses positional ? placeholders. The parameter name is not used for matching;
            ' only the order in which parameters are added counts.
            m_dataAdapter_tdip.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            m_dataAdapter_tdip.Fill(m_dataset_db, "teams_decisions_idle_project_manager_pool")

            sql = "select * from teams_decisions_ongoing_jobs where tem_num = ?"
            m_dataAdapter_tdo = New OleDbDataAdapter(sql, Connection)
            m_dataAdapter_tdo.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            m_dataAdapter_tdo.Fill(m_dataset_db, "teams_decisions_ongoing_jobs")

        Catch ex
            sql = "Failed filling of the datastore in EiFrmTemDecJobpPrj/EiFrmTemDecJobpPrj_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try

        'Set the binding source
        Bindingsource_Tdip_B.DataSource = m_dataset_db
        ' Both pool binding sources use the same DataTable but keep separate views. Their
        ' different filters split it into the start-of-period rows (B, "Last period") and this
        ' period's decisions (A, "This period").
        Bindingsource_Tdip_B.DataMember = "teams_decisions_idle_project_manager_pool"
        Bindingsource_Tdip_B.Sort = "tdip_prdname"

        BindingSource_Tdip_A.DataSource = m_dataset_db
        BindingSource_Tdip_A.DataMember = "teams_decisions_idle_project_manager_pool"
        BindingSource_Tdip_A.Sort = "tdip_prdname"

        BindingSource_Tdo.DataSource = m_dataset_db
        BindingSource_Tdo.DataMember = "teams_decisions_ongoing_jobs"
        BindingSource_Tdo.Sort = "joo_jobnum"

        'Set up the change period menu structure
        Dim period As Integer
        Dim cpcstring As String
        Dim verb As String
        Dim text As String

        For period = 1 To TeamCpc
            text = ""
            Text_To_Int_Conversion(text, period, 1, "PERIOD_STATUS_LONG")

            verb = "Completed"
            ' This is the same condition that sets edit mode in Change_Period. It labels the
            ' editable period "Active".
            If (period = TeamCpc) And Not (g_compstat = 2 And g_tem_eycomp) Then
                verb = "Active"
            End If
            cpcstring = "Period " & CStr(period) & " in the " & text & " (" & verb & ")"
            Dim item As ToolStripItem = Mnu_Change_Period.DropDownItems.Add(cpcstring)
            AddHandler item.Click, AddressOf Mnu_Change_Period_Click
        Next

        'initialise other values
        m_old_dec_per = 0
        Call Change_Period(g_dec_per)

        'right align some data grid view columns
        Me.Dgv_Results_Tdip_B.Columns("tdip_prdcountry_b").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results_Tdip_A.Columns("tdip_prdcountry_a").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results_Tdip_A.Columns("tdip_new_a").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        Me.DGV_Results_Tdo.Columns("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results_Tdo.Columns("tdo_country").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results_Tdo.Columns("tdo_curprdcountry").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results_Tdo.Columns("tdo_reqprdcountry").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results_Tdo.Columns("tdo_new").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results_Tdo.Columns("tdo_prjmanbonus").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    Private Sub EiFrmTemDecJobp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'validate data
        Call Validate_Data()
        If m_data_ok = False Then
            ' Cancelling keeps the form open, so nothing is saved until validation passes.
            e.Cancel = True
        Else
            g_dec_per = 0            'if you may just start processing again

            'Switch back on the making decisions menu option for this form
            EiFrmTemMnu.Mnu_Making_Decisions.Enabled = True

            'End update any changed data in all three tables
            Try
                ' Pending cell edits are committed first so that Update includes them.
                BindingSource_Tdip_A.EndEdit()
                BindingSource_Tdo.EndEdit()

                'update teams_decisions_idle_project_manager_pool
                m_myBuilder_tdip = New OleDbCommandBuilder(m_dataAdapter_tdip)
                ' The command builder generates the insert, update and delete commands from the
                ' adapter's select. Update then sends every row that is Added, Modified or marked
                ' Deleted.
                m_dataAdapter_tdip.Update(m_dataset_db, "teams_decisions_idle_project_manager_pool")

                'update teams_decisions_ongoing_jobs
                m_myBuilder_tdo = New OleDbCommandBuilder(m_dataAdapter_tdo)
                m_dataAdapter_tdo.Update(m_dataset_db, "teams_decisions_ongoing_jobs")

            Catch ex As Exception
                MsgBox("failed to update database in EiFrmTemDecJobpPrj due to :-" & g_crlf_twice & ex.Message)
            End Try
        End If

    End Sub
    Private Sub Mnu_Change_Period_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mnu_Change_Period.Click

        Dim pointer As Integer
        Dim period As Integer
        Dim tosdmi As ToolStripDropDownItem = sender

        ' Added drop-down items have no Name, so only the top-level item matches here. Its own
        ' click is ignored.
        If tosdmi.Name = "Mnu_Change_Period" Then
            'top level do nothing
        Else
            'the period is the integer starting after the word "Period " and ending before the word " in the"
            'find the position of "Period " then add 7 for the length for the next integer
            pointer = InStr(tosdmi.Text, "Period ") + 7
            'scroll to the end of the string to the start of " in the" (noting that the start is one less than the return value)
            Dim pointer2 As Integer = InStr(tosdmi.Text(), " in the") - 1
            ' Menu text looks like "Period 12 in the ...". "Period " is found at 1, so pointer is
            ' 8. " in the" starts at 10, so pointer2 is 9, and Mid takes 9 - 8 + 1 = 2 characters,
            ' giving "12". The text is built this way in the Load handler, so both must change
            ' together.
            period = Mid(tosdmi.Text(), pointer, pointer2 - pointer + 1)

            'Call the change period subroutine passing it the new period
            Call Change_Period(period)
        End If

    End Sub

    Private Sub Change_Period(ByVal p1 As Integer)

        'change the reporting period to p1

        'controls
        'i/ only allowed to change period if the current dataset tables have been validated and the binding sources ended their edit
        Dim change_ok As Boolean = False
        Select Case m_old_dec_per
            Case 0
                ' The first call comes from the Load handler, with m_old_dec_per at 0. There is
                ' nothing to validate yet.
                change_ok = True
            ' The requested period is already shown, so nothing is redisplayed or validated.
            Case p1
                Exit Sub
            Case Else
                'remove highlights from all grids - moved here rather than in the display data routine to avoid highlights being lost when changing tabs
                Me.DGV_Results_Tdip_A.Select()
                ' This commits a bonus still being typed into the grid, so Validate_Data sees the
                ' new value.
                BindingSource_Tdo.EndEdit()

                Call Validate_Data()
                If m_data_ok = True Then
                    change_ok = True
                End If
        End Select

        If change_ok Then
            'ii/ change period

            'change the global decision period
            g_dec_per = p1

            ' Decisions are editable only for the team's current period, and only when the
            ' competition is not GOING with g_tem_eycomp set. The same test is used for the title
            ' verb below and the menu text in the Load handler, so all three must stay in step.
            m_dec_mode_edit = False
            'determine whether we are in making/reviewing decision mode
            If (g_dec_per = TeamCpc) And Not (g_compstat = 2 And g_tem_eycomp) = True Then
                m_dec_mode_edit = True
            End If

            'display data for the current period
            Call Display_Data()

            'Set the title bar for this display
            Dim perstatus As String = ""
            Call Text_To_Int_Conversion(perstatus, g_dec_per, 1, "PERIOD_STATUS_LONG")
            Dim verb As String = "REVIEWING"
            If (g_dec_per = TeamCpc) And Not (g_compstat = 2 And g_tem_eycomp) = True Then
                'can make decisions for period g_dec_per
                verb = "MAKING"
            End If
            perstatus = verb & " Job progression decisions for period " & CStr(g_dec_per) & " in the " & perstatus
            Me.Text = perstatus

            'update this form global level variables
            m_old_dec_per = g_dec_per

        End If

    End Sub

    Private Sub Mnu_Key_Information_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles Mnu_Key_Information_Ip.Click, Mnu_Key_Information_Ph.Click

        Dim tosdmi As ToolStripDropDownItem = Sender

        Select Case tosdmi.Name
            Case "Mnu_Key_Information_Ip"
                g_mode_string(1, 1) = "JOB"
                EiFrmTemIiPar.Close()
                EiFrmTemIiPar = Nothing
                EiFrmTemIiPar.Show()
            Case "Mnu_Key_Information_Ph"
                EiFrmTemAnaPrjHst.Close()
                EiFrmTemAnaPrjHst = Nothing
                EiFrmTemAnaPrjHst.Show()
        End Select

    End Sub

    Private Sub Mnu_Help_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles Mnu_Help.Click

        Dim strSite As String = "http://www.simulations.example/ei_learningzone_makingdecisions_jobprogression.aspx"

        Try
            System.Diagnostics.Process.Start(strSite)
        Catch ex As Exception
            MsgBox("Could not start the default browser")
        End Try

    End Sub

    Private Sub Validate_Data()

        Dim error_message As String
        Dim str As String
        Dim row As DataRow

        m_data_ok = True

        'don't bother checking data that doesn't need to be processed
        If Not m_dec_mode_edit Then
            ' Periods opened for review cannot be edited, so they always pass.
            Exit Sub
        End If

        'No.1a check that there are no project manager bonuses with a magnitude > 50%
        str = "tdo_per = " & g_dec_per
        ' Only jobs for the period being decided are checked.
        Dim data_rows() As DataRow = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str, "joo_jobnum")

        Dim ok_check As Boolean = True
        For Each row In data_rows
            ' The 50% ceiling is enforced only here, when the period changes or the form closes.
            ' Cell validation accepts any whole number of 0 or more.
            If row.Item("tdo_prjmanbonus") > 50 Then
                ok_check = False
                Exit For
            End If
        Next
        If Not ok_check Then
            m_data_ok = False
            error_message = error_message & "At least one project manager bonus exceeds 50%, which is far more than is needed to achieve the maximum project manager improvement."
        End If

        '**********************************************
        'end of data validation - display errors if any
        '**********************************************

        'display error message to user if applicable
        If error_message <> "" Then
            MessageBox.Show(error_message, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    Private Sub Display_Data()

        'displays form elements for the current period and associated job/business unit

        'blank list boxes
        Me.LB_Options_Tdip_A.Visible = False
        Me.LB_Options_Job.Visible = False
        Me.LB_Options_Tdo.Visible = False

        Dim str As String = "tdo_per = " & g_dec_per
        Dim rows() As DataRow = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str)

        ' m_njip is the number of jobs in progress this period. It decides whether transfer and
        ' move options are offered.
        m_njip = rows.Count

        Me.BindingSource_Tdo.Filter = str
        ' Options are then built for the first job.
        Me.BindingSource_Tdo.MoveFirst()

        'setup the job options
        If m_njip <> 0 Then
            ' Options for the first row are built here directly rather than waiting for a RowEnter
            ' event.
            Call Setup_Tdo_Options(Me.BindingSource_Tdo.Position)
        End If

        ' tdip_start is a boolean column, so it can stand alone in the filter expression.
        str = "tdip_per = " & g_dec_per & " and tdip_start"

        Me.Bindingsource_Tdip_B.Filter = str

        str = "tdip_per = " & g_dec_per & " and Not tdip_start"
        Me.BindingSource_Tdip_A.Filter = str

        ' Options are then built for the first pool member.
        Me.BindingSource_Tdip_A.MoveFirst()

        'only set up the tdip_A options if there are relevant project managers
        If Me.BindingSource_Tdip_A.Count <> 0 Then
            ' With an empty pool there is no row 0 to read, so setup is skipped.
            Call Setup_Tdip_A_Options(Me.BindingSource_Tdip_A.Position)
        End If

        'Show new project managers in tdip_a
        For Each row As DataGridViewRow In Me.DGV_Results_Tdip_A.Rows
            ' tdip_new_a and tdo_new have no DataPropertyName. Their Yes/No text is not stored, so
            ' it is rewritten after every refilter.
            Dim isnewobj As Object = row.Cells("tdip_newthisperiod").Value
            If isnewobj = True Then
                row.Cells("tdip_new_a").Value = "Yes"
            ElseIf isnewobj = False Then
                row.Cells("tdip_new_a").Value = "No"
            End If
        Next

        'Show new project managers in tdo
        For Each row As DataGridViewRow In Me.DGV_Results_Tdo.Rows
            Dim isnewobj As Object = row.Cells("tdo_newthisperiod").Value
            If isnewobj = True Then
                row.Cells("tdo_new").Value = "Yes"
            ElseIf isnewobj = False Then
                row.Cells("tdo_new").Value = "No"
            End If
            ' Payoff, transfer and move leave tdo_reqprdname as "". A job in that state cannot
            ' take a bonus.
            If row.Cells("tdo_reqprdname").Value = "" Then                 'mark as read only if there is no project manager in the job
                row.Cells("tdo_prjmanbonus").ReadOnly = True
            Else
                row.Cells("tdo_prjmanbonus").ReadOnly = False
            End If
        Next

        'Key information menu
        If m_dec_mode_edit = False Then
            Mnu_Key_Information.Visible = False
            Mnu_Help.Visible = False
        ElseIf m_dec_mode_edit = True Then
            Mnu_Key_Information.Visible = True
            Mnu_Help.Visible = True
        End If

        'Disable all editing if not in editing mode
        If m_dec_mode_edit = False Then
            Pan_Decisions.Enabled = False
            Me.DGV_Results_Tdip_A.ClearSelection()
            Me.DGV_Results_Tdo.ClearSelection()

            ' The option lists are hidden again because Setup_ calls above may have shown them.
            Me.LB_Options_Tdip_A.Visible = False
            Me.LB_Options_Job.Visible = False
            Me.LB_Options_Tdo.Visible = False
            ' A reviewed period offers no recruiting.
            Me.Btn_Recruit_From_Agency_To_Pool.Visible = False
        ElseIf m_dec_mode_edit = True Then
            Pan_Decisions.Enabled = True
            Btn_Recruit_From_Agency_To_Pool.Visible = True
        End If

    End Sub

    Private Sub Dgv_Results_Tdip_A_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Results_Tdip_A.RowEnter

        'setup tdip A options
        Call Setup_Tdip_A_Options(e.RowIndex)

    End Sub

    Private Sub Setup_Tdip_A_Options(ByVal p1 As Integer)

        'i/ setup the relevant options for the tdip_A datagrid for the selected row p1

        'setup the total content for the line items
        Dim options_tdipA_string As String

            'load the prd_num from the selected row
            m_prd_num_tdip_a = DGV_Results_Tdip_A.Rows(p1).Cells("prd_num_a").Value
            If m_prd_num_tdip_a = 0 Then
                'if no PM then we are auto updating the datagridview rows so skip this section
                Exit Sub
            End If

            'setup option a. Display details for the selected project manager
            options_tdipA_string = DGV_Results_Tdip_A.Rows(p1).Cells("tdip_prdname_a").Value

            'Call up the tdip_A option list box
            Me.LB_Options_Tdip_A.Visible = True

            With Me.LB_Options_Tdip_A
                .Items.Clear()
                .Items.Add("Display details for " & options_tdipA_string)
                .Items.Add("Payoff " & options_tdipA_string & " from pool")
                ' Transferring needs at least one job to receive the manager.
                If m_njip > 0 Then
                    .Items.Add("Transfer " & options_tdipA_string & " to a job")
                End If
            End With

    End Sub

    Private Sub DGV_Results_Tdo_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DGV_Results_Tdo.CellValidating

        ' e.ColumnIndex 10 is tdo_prjmanbonus in the designer's column order. Adding, removing or
        ' reordering grid columns moves the bonus column away from index 10.
        Dim tempvalue As Single
        Dim out_of_range As Boolean = False

        'deal with tdo input column value validation
        If e.ColumnIndex = 10 Then

            'cannot be blank
            If e.FormattedValue.ToString = String.Empty Then
                ' This is needed because Val of an empty string is 0, which would pass the range
                ' test below.
                out_of_range = True
            End If

            'check that the value is an integer >= 0
            tempvalue = Val(e.FormattedValue.ToString)
            ' Val reads the leading number. For example "7.5" gives 7.5, and it is rejected
            ' because it differs from its rounded value 8. A value of -3 is rejected as negative.
            If tempvalue < 0 Or tempvalue <> Math.Round(tempvalue, 0) Then
                out_of_range = True
            End If

            If out_of_range = True Then
                e.Cancel = True
                MessageBox.Show("You must enter an integer value >= 0", "Invalid Value!", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

    End Sub

    Private Sub Dgv_Results_Tdo_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Results_Tdo.RowEnter

        'setup Jointly Managed Jobs options
        Call Setup_Tdo_Options(e.RowIndex)

    End Sub

    Private Sub Setup_Tdo_Options(ByVal p1 As Integer)

        'iia/ load the job no from the selected DGV_Results_Tdo row
        m_jobnum = DGV_Results_Tdo.Rows(p1).Cells("joo_jobnum").Value
        If m_jobnum = 0 Then
            'if no job then we are auto updating the datagridview rows so skip this section
            Exit Sub
        End If

        'load the project manager number from the selected row
        m_prd_num_tdo = DGV_Results_Tdo.Rows(p1).Cells("tdo_reqprdnum").Value

        ' The name is "" when the job has no manager, but it is only used when m_prd_num_tdo is
        ' nonzero.
        Dim options_tdoJ_string As String = DGV_Results_Tdo.Rows(p1).Cells("tdo_reqprdname").Value

        'Call up the tdo option and Jobs option list box
        Me.LB_Options_Tdo.Visible = True
        Me.LB_Options_Job.Visible = True

        'setup the total content for the line item
        With Me.LB_Options_Tdo
            .Items.Clear()
            .Items.Add("Recruit from the agency onto job " & m_jobnum)
            ' A job without a manager (number 0) only offers recruiting.
            If m_prd_num_tdo <> 0 Then
                .Items.Add("Display details for " & options_tdoJ_string)
                .Items.Add("Payoff " & options_tdoJ_string & " from the job")
                .Items.Add("Transfer " & options_tdoJ_string & " to the idle pool")
                ' Moving needs a second job besides the current one.
                If m_njip > 1 Then
                    .Items.Add("Move " & options_tdoJ_string & " to another job")
                End If
            End If
        End With

        With Me.LB_Options_Job
            .Items.Clear()
            .Items.Add("Display details for job " & m_jobnum)
        End With

    End Sub

    Private Sub Btn_Recruit_From_Agency_To_Pool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Recruit_From_Agency_To_Pool.Click

        Dim new_this_period As Boolean
        Dim str As String
        Dim rows() As DataRow

        'Determine currently used project managers
        Call Determine_Currently_Used_Project_Managers()

        ' Assigning Nothing to a VB default form instance discards it, so the next reference
        ' builds a fresh form. ShowDialog blocks until the user closes it, so g_prd_num below is
        ' read after the choice.
        EiFrmTemSelPrj.Close()
        EiFrmTemSelPrj = Nothing
        EiFrmTemSelPrj.ShowDialog()

        ' A row is added only when g_prd_num is nonzero.
        If g_prd_num <> 0 Then
            'bring back the project manager prd_num

            'merge the data into the idle pool dataset then display
            str = "prd_num = " & g_prd_num
            ' The chosen number must exist in project_managers_details, because rows(0) is read
            ' without checking the count.
            rows = m_dataset_db.Tables("project_managers_details").Select(str)
            Dim prd_row As DataRow = rows(0)
            Dim tdip_row As DataRow = m_dataset_db.Tables("teams_decisions_idle_project_manager_pool").NewRow
            ' Defaults are applied first so the specific values set below are not overwritten.
            Call Initialise_Data_Row("teams_decisions_idle_project_manager_pool", tdip_row)
            tdip_row.Item("tem_num") = g_tem_num
            tdip_row.Item("tdip_per") = g_dec_per
            ' tdip_start False places the row in this period's pool (grid A), not the
            ' start-of-period pool.
            tdip_row.Item("tdip_start") = False
            tdip_row.Item("prd_num") = g_prd_num
            tdip_row.Item("tdip_prdname") = g_prd_name
            tdip_row.Item("tdip_prdcountry") = prd_row.Item("cou_id")
            Call Check_If_Project_Manager_Is_New(g_prd_num, new_this_period)
            tdip_row.Item("tdip_newthisperiod") = new_this_period

            m_dataset_db.Tables("teams_decisions_idle_project_manager_pool").Rows.Add(tdip_row)
            Call Display_Data()
        End If

    End Sub

    Private Sub LB_Options_Tdip_A_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Tdip_A.Click

        'nothing selected - nothing to do
        If LB_Options_Tdip_A.SelectedIndex < 0 Then
            Exit Sub
        End If

        Dim str As String
        Dim message As String
        Dim rows() As DataRow
        'determine what program module is to be run or what other action is needed
        Dim tdip_Alb_data As String = LB_Options_Tdip_A.Items.Item(LB_Options_Tdip_A.SelectedIndex).ToString
        ' The action is picked from the first three letters of the item text ("Dis", "Pay",
        ' "Tra"). Rewording the items in Setup_Tdip_A_Options stops the matching branch from
        ' running.
        Dim task As String = tdip_Alb_data.Substring(0, 3)

        If task = "Dis" Then
            'Display details for the selected project manager
            g_prd_num = m_prd_num_tdip_a

            EiFrmTemDspIndPrj.Close()
            EiFrmTemDspIndPrj = Nothing
            EiFrmTemDspIndPrj.Show()

        ElseIf task = "Pay" Then
            'Payoff A project manager
            message = "Are you sure you want to payoff project manager " & _
                      DGV_Results_Tdip_A.Item("tdip_prdname_a", BindingSource_Tdip_A.Position).Value & _
                      " from the idle pool"
            If MessageBox.Show(message, "Payoff A Project Manager", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' "not tdip_start" limits the deletion to this period's pool row. The
                ' start-of-period row stays visible in grid B.
                str = "tdip_per = " & g_dec_per & " and prd_num = " & m_prd_num_tdip_a & _
                      " and not tdip_start"
                rows = m_dataset_db.Tables("teams_decisions_idle_project_manager_pool").Select(str)

                ' Delete marks saved rows so the adapter removes them on close. A row added in
                ' this session is removed outright.
                For Each tdip_row As DataRow In rows
                    'delete the row
                    tdip_row.Delete()
                Next

                Call Display_Data()
            End If
        ElseIf task = "Tra" Then
            'Transfer A project manager

            message = "Which job number do you want to transfer project manager " & _
                      DGV_Results_Tdip_A.Item("tdip_prdname_a", BindingSource_Tdip_A.Position).Value & _
                      " to"
            Dim temp As String = InputBox(message, "Select A Job")
            ' Val gives 0 for empty, cancelled or non-numeric input. Integer Nothing is 0, so such
            ' input ends the action.
            Dim jobnum As Integer = Val(temp)
            ' Input of 0 is treated the same as no input.
            If Not jobnum = Nothing Then

                'make sure the job number exists
                Dim found As Boolean = False
                ' The grid holds only this period's jobs through the BindingSource_Tdo filter, so
                ' only those are accepted.
                For Each dgv_row As DataGridViewRow In DGV_Results_Tdo.Rows
                    If dgv_row.Cells("joo_jobnum").Value = jobnum Then
                        found = True
                        Exit For
                    End If
                Next

                ' Only a job in progress this period can receive the manager.
                If found = True Then
                    'get the project manager details
                    str = "prd_num = " & m_prd_num_tdip_a
                    rows = m_dataset_db.Tables("project_managers_details").Select(str)
                    Dim pmd_row As DataRow = rows(0)

                    'establish the teams_decisions_ongoing_jobs row
                    str = "tdo_per = " & g_dec_per & " and joo_jobnum = " & jobnum
                    rows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str)
                    ' A job found in the grid has a matching row in the table, so rows(0) exists
                    ' here.
                    Dim tdo_row As DataRow = rows(0)

                    'fill the tdo table
                    Dim new_row As Boolean
                    ' The new flag is recomputed rather than copied from the pool row.
                    Call Check_If_Project_Manager_Is_New(m_prd_num_tdip_a, new_row)
                    tdo_row.Item("tdo_reqprdnum") = m_prd_num_tdip_a
                    tdo_row.Item("tdo_newthisperiod") = new_row
                    tdo_row.Item("tdo_reqprdname") = DGV_Results_Tdip_A.Item("tdip_prdname_a", BindingSource_Tdip_A.Position).Value
                    tdo_row.Item("tdo_reqprdcountry") = pmd_row.Item("cou_id")
                    ' Any bonus on the receiving job is reset whenever its manager changes.
                    tdo_row.Item("tdo_prjmanbonus") = 0

                    'delete the tdip_a row
                    str = "tdip_per = " & g_dec_per & " and prd_num = " & m_prd_num_tdip_a & _
                         " and not tdip_start"
                    ' This uses the same filter as the payoff branch, so only this period's pool
                    ' row goes.
                    rows = m_dataset_db.Tables("teams_decisions_idle_project_manager_pool").Select(str)

                    For Each row As DataRow In rows
                        'delete the row
                        row.Delete()
                    Next
                    Call Display_Data()
                Else
                    str = "job number " & jobnum & " is not a job currently in progress"
                    MessageBox.Show(str, "Transfer To A Job", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If

    End Sub

    Private Sub LB_Options_Job_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Job.Click

        'nothing selected - nothing to do
        If LB_Options_Job.SelectedIndex < 0 Then
            Exit Sub
        End If

        'determine what program module is to be run or what other action is needed
        Dim job_data As String = LB_Options_Job.Items.Item(LB_Options_Job.SelectedIndex).ToString
        ' Only "Dis" is handled, matching the single item Setup_Tdo_Options adds to this list.
        Dim task As String = job_data.Substring(0, 3)

        If task = "Dis" Then
            'Display details for the selected job
            JobNumber = m_jobnum

            EiFrmTemAnaJobInd.Close()
            EiFrmTemAnaJobInd = Nothing
            EiFrmTemAnaJobInd.Show()
        End If

    End Sub

    Private Sub LB_Options_Tdo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Tdo.Click

        'nothing selected - nothing to do
        If LB_Options_Tdo.SelectedIndex < 0 Then
            Exit Sub
        End If

        'determine what program module is to be run or what other action is needed
        Dim tdo_Jlb_data As String = LB_Options_Tdo.Items.Item(LB_Options_Tdo.SelectedIndex).ToString
        ' The first three letters ("Rec", "Dis", "Pay", "Tra", "Mov") must match the item texts
        ' built in Setup_Tdo_Options.
        Dim task As String = tdo_Jlb_data.Substring(0, 3)

        Dim curr_pmd_row As DataRow
        Dim tdip_pmd_row As DataRow
        Dim curr_tdo_row As DataRow
        Dim str As String
        Dim rows() As DataRow
        Dim all_pm_exist As Boolean
        Dim new_row As Boolean

        If task = "Rec" Then
            'Recruit from agency

            'Determine currently used project managers
            Call Determine_Currently_Used_Project_Managers()

            EiFrmTemSelPrj.Close()
            EiFrmTemSelPrj = Nothing
            EiFrmTemSelPrj.ShowDialog()

            If g_prd_num <> 0 Then
                'bring back the prd_num

                'acquire the project manager data row
                str = "prd_num = " & g_prd_num
                rows = m_dataset_db.Tables("project_managers_details").Select(str)
                curr_pmd_row = rows(0)

                'setup prd_new to the appropriate value (if not in idle pool or a job then true!)
                Call Check_If_Project_Manager_Is_New(g_prd_num, new_row)

                'merge the data into the teams_decision_ongoing_jobs dataset
                str = "tdo_per = " & g_dec_per & _
                      " and joo_jobnum = " & m_jobnum
                rows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str)
                Dim tdo_row As DataRow = rows(0)
                tdo_row.Item("tdo_reqprdnum") = g_prd_num
                tdo_row.Item("tdo_newthisperiod") = new_row
                ' This assumes g_prd_name was set by the selection form along with g_prd_num.
                tdo_row.Item("tdo_reqprdname") = g_prd_name  'mind you it's name may be a bit ambiguous
                tdo_row.Item("tdo_reqprdcountry") = curr_pmd_row.Item("cou_id")
                tdo_row.Item("tdo_prjmanbonus") = 0

                Call Display_Data()
            End If
        ElseIf task = "Dis" Then
            'Display details for a selected project manager
            g_prd_num = m_prd_num_tdo
            EiFrmTemDspIndPrj.Close()
            EiFrmTemDspIndPrj = Nothing
            EiFrmTemDspIndPrj.Show()

        ElseIf task = "Pay" Then
            'Payoff A project manager
            Dim message As String = "Are you sure you want to payoff project manager " & _
                                    DGV_Results_Tdo.Item("tdo_reqprdname", BindingSource_Tdo.Position).Value & _
                                    " from job " & DGV_Results_Tdo.Item("joo_jobnum", BindingSource_Tdo.Position).Value
            If MessageBox.Show(message, "Payoff A Project Manager", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                'Delete the link between the ongoing job and the project manager
                str = "tdo_per = " & g_dec_per & " and tdo_reqprdnum = " & m_prd_num_tdo
                ' The job is found by manager number, so a manager is expected to be on at most
                ' one job per period. rows(0) takes the first match.
                rows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str)

                curr_tdo_row = rows(0)
                ' A cleared job always has 0, False, "", "" and 0. The transfer and move branches
                ' write the same values, and Display_Data relies on the empty name.
                curr_tdo_row.Item("tdo_reqprdnum") = 0
                curr_tdo_row.Item("tdo_newthisperiod") = False
                curr_tdo_row.Item("tdo_reqprdname") = ""
                curr_tdo_row.Item("tdo_reqprdcountry") = ""
                curr_tdo_row.Item("tdo_prjmanbonus") = 0

                Call Display_Data()
            End If
        ElseIf task = "Tra" Then
            'Transfer A project manager from a job to the idle pool

            'Get the details of the current project manager (the one we are transferring)
            str = "prd_num = " & m_prd_num_tdo
            rows = m_dataset_db.Tables("project_managers_details").Select(str)
            curr_pmd_row = rows(0)

            'Get the current teams_decisions_ongoing_jobs row
            str = "tdo_per = " & g_dec_per & " and joo_jobnum = " & m_jobnum
            rows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str)
            curr_tdo_row = rows(0)

            'Create a new row in the teams_decisions_idle_project_manager_pool
            tdip_pmd_row = m_dataset_db.Tables("teams_decisions_idle_project_manager_pool").NewRow
            Call Initialise_Data_Row("teams_decisions_idle_project_manager_pool", tdip_pmd_row)
            tdip_pmd_row.Item("tem_num") = g_tem_num
            tdip_pmd_row.Item("tdip_per") = g_dec_per
            tdip_pmd_row.Item("tdip_start") = False
            tdip_pmd_row.Item("prd_num") = m_prd_num_tdo
            tdip_pmd_row.Item("tdip_prdname") = curr_pmd_row.Item("prd_name")
            tdip_pmd_row.Item("tdip_prdcountry") = curr_pmd_row.Item("cou_id")
            ' The new flag is carried over from the job row instead of being recomputed.
            tdip_pmd_row.Item("tdip_newthisperiod") = curr_tdo_row.Item("tdo_newthisperiod")
            m_dataset_db.Tables("teams_decisions_idle_project_manager_pool").Rows.Add(tdip_pmd_row)

            'Unlink the tdo row
            curr_tdo_row.Item("tdo_reqprdnum") = 0
            curr_tdo_row.Item("tdo_newthisperiod") = False
            curr_tdo_row.Item("tdo_reqprdname") = ""
            curr_tdo_row.Item("tdo_reqprdcountry") = ""
            curr_tdo_row.Item("tdo_prjmanbonus") = 0

            Call Display_Data()

        ElseIf task = "Mov" Then  'Move project manager to a different jointly managed job

            Dim message As String = "Which job number do you want to transfer project manager " & _
                                    DGV_Results_Tdo.Item("tdo_reqprdname", BindingSource_Tdo.Position).Value & _
                                    " to"
            Dim temp As String = InputBox(message, "Select A Job")
            Dim jobnum As Integer = Val(temp)
            If Not jobnum = Nothing Then

                'make sure that the job number exists and is not the same as the current job
                all_pm_exist = False

                For Each dgv_row As DataGridViewRow In Me.DGV_Results_Tdo.Rows
                    ' The current job is excluded, so all_pm_exist is True only for a different
                    ' job in progress.
                    If (dgv_row.Cells("joo_jobnum").Value = jobnum) And _
                       (Me.DGV_Results_Tdo.Item("joo_jobnum", Me.BindingSource_Tdo.Position).Value <> jobnum) Then
                        all_pm_exist = True
                        Exit For
                    End If
                Next

                If all_pm_exist Then
                    'get the project manager details
                    str = "prd_num = " & m_prd_num_tdo
                    rows = m_dataset_db.Tables("project_managers_details").Select(str)
                    curr_pmd_row = rows(0)

                    'establish the current and destination teams_decisions_ongoing_job rows
                    str = "tdo_per = " & g_dec_per & " and joo_jobnum = " & m_jobnum
                    rows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str)
                    Dim tdo_row_cur As DataRow = rows(0)
                    str = "tdo_per = " & g_dec_per & " and joo_jobnum = " & jobnum
                    rows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(str)
                    Dim tdo_row_targ As DataRow = rows(0)

                    'fill the new row
                    tdo_row_targ.Item("tdo_reqprdnum") = tdo_row_cur.Item("tdo_reqprdnum")
                    tdo_row_targ.Item("tdo_newthisperiod") = tdo_row_cur.Item("tdo_newthisperiod")
                    tdo_row_targ.Item("tdo_reqprdname") = tdo_row_cur.Item("tdo_reqprdname")
                    tdo_row_targ.Item("tdo_reqprdcountry") = tdo_row_cur.Item("tdo_reqprdcountry")
                    ' The bonus is not carried over to the new job.
                    tdo_row_targ.Item("tdo_prjmanbonus") = 0

                    'clear the current row
                    tdo_row_cur.Item("tdo_reqprdnum") = 0
                    tdo_row_cur.Item("tdo_newthisperiod") = False
                    tdo_row_cur.Item("tdo_reqprdname") = ""
                    tdo_row_cur.Item("tdo_reqprdcountry") = ""
                    tdo_row_cur.Item("tdo_prjmanbonus") = 0
                    Call Display_Data()

                Else
                    ' This decides which message applies when no valid target job was found.
                    If DGV_Results_Tdo.Item("joo_jobnum", BindingSource_Tdo.Position).Value = jobnum Then
                        str = "You cannot transfer to the same job"
                    Else
                        str = "job number " & jobnum & " is not a job currently in progress"
                    End If
                    MessageBox.Show(str, "Transfer To A Job", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If

    End Sub
    Private Sub Determine_Currently_Used_Project_Managers()

        Dim data As String
        Dim prd_num As Integer

        ' g_list is rebuilt on every call. Entries look like "17#Idle Pool" or "17#Job 3".
        g_list.Clear()

        'add details for all project managers already in the pool as a teams_decisions_idle_project_manager_pool row
        For Each dgv_row As DataGridViewRow In Me.DGV_Results_Tdip_A.Rows
            ' Grid A holds only this period's pool, not the start-of-period pool.
            data = dgv_row.Cells("prd_num_a").Value & "#Idle Pool"
            g_list.Add(data)
        Next

        'add details for all project managers allocated to a job
        For Each dgv_row As DataGridViewRow In Me.DGV_Results_Tdo.Rows
            prd_num = dgv_row.Cells("tdo_reqprdnum").Value
            ' Jobs with no manager this period (number 0) add no entry.
            If Not prd_num = 0 Then
                data = CStr(prd_num) & "#Job " & dgv_row.Cells("joo_jobnum").Value
                g_list.Add(data)
            End If
        Next

    End Sub

    ''' <summary>
    ''' A manager counts as new unless he was in the start-of-period pool or was the last-period
    ''' manager on some job. A manager who is paid off and re-added in the same period is therefore
    ''' not new.
    ''' </summary>
    Private Sub Check_If_Project_Manager_Is_New(ByVal p1 As Integer, ByRef p2 As Boolean)

        'sets p2 as true if there is no existing prd num with this number, false otherwise
        p2 = True

        'i/ compare new prd value with tdip_B. you can't add a new PM member at tdip_B
        For Each dgv_row As DataGridViewRow In Me.Dgv_Results_Tdip_B.Rows
            ' Grid B shows the pool as it stood at the start of the period.
            If p1 = dgv_row.Cells("prd_num_b").Value Then
                p2 = False
                Exit Sub
            End If
        Next

        'ii/ compare new prd value with tdo
        For Each dgv_row As DataGridViewRow In Me.DGV_Results_Tdo.Rows
            ' tdo_curprdnum belongs to the last-period columns of the job grid. tdo_reqprdnum
            ' holds this period's choice.
            If p1 = dgv_row.Cells("tdo_curprdnum").Value Then
                p2 = False
                Exit Sub
            End If
        Next

    End Sub

End Class
