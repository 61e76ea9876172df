Imports System.Data.OleDb

Public Class EiFrmTemDecJobpLab
    Private m_dataset_db As DataSet = New DataSet
    Private m_myBuilder_tdg As OleDbCommandBuilder
    Private m_myBuilder_tdo As OleDbCommandBuilder
    Private m_dataAdapter_joo, m_dataAdapter_tdg, m_dataAdapter_tdo As OleDbDataAdapter
    Private m_row_tdg As DataRow
    Private m_data_ok, m_dec_mode_edit As Boolean
    Private m_old_dec_per As Integer
    Private m_jobnum, m_njip As Integer

    Private Sub EiFrmTemDecJobpLab_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim jmp_str, per_string As String

        ' get the data
        Try
            jmp_str = "select * from jobs_on_offer"
            m_dataAdapter_joo = New OleDbDataAdapter(jmp_str, EiModSubsPm.Connection)
            m_dataAdapter_joo.Fill(m_dataset_db, "jobs_on_offer")
            jmp_str = "select * from teams_decisions_general where tem_num = ?"
            m_dataAdapter_tdg = New OleDbDataAdapter(jmp_str, EiModSubsPm.Connection)
            m_dataAdapter_tdg.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            m_dataAdapter_tdg.Fill(m_dataset_db, "teams_decisions_general")
            jmp_str = "select * from teams_decisions_ongoing_jobs where tem_num = ?"
            m_dataAdapter_tdo = New OleDbDataAdapter(jmp_str, EiModSubsPm.Connection)
            m_dataAdapter_tdo.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            m_dataAdapter_tdo.Fill(m_dataset_db, "teams_decisions_ongoing_jobs")
        Catch ex As Exception
            jmp_str = "Failed filling of the datastore in EiFrmTemDecJobpLab/EiFrmTemDecJobpLab_Load due to :-" & EiModSubsPm.g_crlf_twice & ex.Message
            MsgBox(jmp_str)
            Me.Close()
            Exit Sub
        End Try

        ' setup and load the binding sources 

        Bindingsource_Tdg.DataSource = m_dataset_db
        Bindingsource_Tdg.DataMember = "teams_decisions_general"
        BindingSource_Tdo.DataSource = m_dataset_db
        BindingSource_Tdo.DataMember = "teams_decisions_ongoing_jobs"
        ' Sorting by job number matches the order Validate_Labour_Changes uses when selecting
        ' rows.
        BindingSource_Tdo.Sort = "joo_jobnum asc"

        ' link the text to columns in the binding
        txttdg_ilpayoff.DataBindings.Add("Text", Bindingsource_Tdg, "tdg_ilpayoff", True)

        ' setup the menus

        For i = 1 To TeamCpc
            per_string = ""
            Text_To_Int_Conversion(per_string, i, 1, "PERIOD_STATUS_LONG")
            Dim per_stat As String = "Completed"
            ' Same editable test as in Change_Period: only the latest period is active, unless the
            ' team has completed with g_compstat = 2. These three copies of the test must stay in
            ' step.
            If i = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then per_stat = "Active"
            per_string = "Period " & i & " in the " & per_string & " (" & per_stat & ")"
            Dim mnuitem As ToolStripItem
            mnuitem = Mnu_Change_Period.DropDownItems.Add(per_string)
            AddHandler mnuitem.Click, AddressOf Mnu_Change_Period_Click
        Next

        ' display the data
        m_old_dec_per = 0
        Change_Period(EiModSubsPm.g_dec_per)

        ' set various headings 

        DGV_Results_Tdo.Columns("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Tdo.Columns("tdo_country").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Tdo.Columns("tdo_sectshort").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Tdo.Columns("tdo_totplanlab").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_ownlabstart").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_ownlabti").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_ownlabnew").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_ownlabto").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_ownlabpay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_ownlaballoc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_sublabstart").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_sublabadd").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_sublabrel").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Tdo.Columns("tdo_sublaballoc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' Order matters here. Rows are normalised first, then the pool labels are recomputed from
    ''' them, and then Validate_Data reads lbl_ilendper. Invalid data cancels the close, so the
    ''' global period and the decisions menu are only reset once the close is accepted.
    ''' </summary>
    Private Sub EiFrmTemDecJobp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' do a last validation of the grid (mainly over labour figures)
        If m_old_dec_per <> 0 Then Validate_Labour_Changes()
        Recalculate_Pool_Details()
        ' validate the data (includes the decision validation)
        Validate_Data()
        If m_data_ok = False Then
            e.Cancel = True
        Else
            ' set the current period back to zero 
            g_dec_per = 0

            ' switch on menu options to make decisions
            EiFrmTemMnu.Mnu_Making_Decisions.Enabled = True
            ' update the database
            Try
                ' EndEdit pushes any pending grid or textbox edit into the dataset; without it the
                ' last edit would not be saved. The command builders derive the update statements
                ' from each adapter's select, which needs a key on the table.
                Bindingsource_Tdg.EndEdit()
                BindingSource_Tdo.EndEdit()
                m_myBuilder_tdg = New OleDbCommandBuilder(m_dataAdapter_tdg)
                m_dataAdapter_tdg.Update(m_dataset_db, "teams_decisions_general")
                m_myBuilder_tdo = New OleDbCommandBuilder(m_dataAdapter_tdo)
                m_dataAdapter_tdo.Update(m_dataset_db, "teams_decisions_ongoing_jobs")
            Catch ex As Exception
                ' A save failure is only reported and does not cancel the close.
                MsgBox("failed to update database in EiFrmTemDecJobp")
            End Try
        End If

    End Sub

    Private Sub Mnu_Change_Period_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Change_Period.Click

        Dim mnu As ToolStripDropDownItem
        Dim p1 As Integer

        ' establish which item on the menu has been clicked (was it actually the main Mnu_change?)

        mnu = sender
        ' This handler also receives clicks from each period item through AddHandler. A click on
        ' the top-level menu itself carries no period, so it is ignored.
        If mnu.Name = "Mnu_Change_Period" Then
            Exit Sub

            ' if not then extract the period to be changed to from the text 
        Else
            p1 = InStr(mnu.Text, "Period ")
            Dim p2 As Integer = InStr(mnu.Text, " in the") - 1
            ' Parses the period number out of the menu text built in the load loop, so the "Period
            ' N in the" wording must not change. For "Period 12 in the ...", "Period " is found at
            ' 1 and " in the" at 10, so p2 is 9 and Mid takes 9 - 1 - 6 = 2 characters from
            ' position 8, giving 12.
            p1 = CInt(Mid(mnu.Text, p1 + 7, p2 - p1 - 6))
            Change_Period(p1)

        End If
    End Sub

    Private Sub Change_Period(ByVal p1 As Integer)

        ' approach - validate the current data and if OK then store, 
        ' then validate the incoming data - if OK display it.
        '            if not ok then the current picture remains

        Dim changeOK As Boolean = False

        ' A value of 0 means nothing has been shown yet, so the first display skips validation.
        ' Choosing the period already shown does nothing. Any other choice commits pending edits
        ' and validates them first, and if that fails the current period stays on screen.
        Select Case m_old_dec_per
            Case 0
                changeOK = True
            Case p1
                Exit Sub
            Case Else
                Bindingsource_Tdg.EndEdit()
                BindingSource_Tdo.EndEdit()
                Validate_Data()
                If m_data_ok Then changeOK = True
        End Select

        If changeOK Then
            ' set new current decision period
            g_dec_per = p1

            ' store whether decision mode is edit or not
            m_dec_mode_edit = False
            ' Only this flag enables the panel and the checks in Validate_Data, so review periods
            ' can always be left or closed.
            If g_dec_per = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then m_dec_mode_edit = True

            Display_Data()

            Dim per_string As String = ""

            ' set a new form name
            Text_To_Int_Conversion(per_string, g_dec_per, 1, "PERIOD_STATUS_LONG")
            Dim statusstring As String = "REVIEWING"
            If g_dec_per = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then statusstring = "MAKING"
            per_string = statusstring & " Job progression decisions for period " & g_dec_per & " in the " & per_string
            Me.Text = per_string

            m_old_dec_per = g_dec_per

        End If

    End Sub

    Private Sub Mnu_Key_Information_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Key_Information_Ip.Click

        ' triggers various options of the key information menu

        Dim item As ToolStripDropDownItem
        item = sender
        Select Case item.Name

            Case "Mnu_Key_Information_Ip"
                g_mode_string(1, 1) = "JOB"
                ' Same reset so the parameters form is rebuilt with the mode just set.
                EiFrmTemIiPar.Close()
                EiFrmTemIiPar = Nothing
                EiFrmTemIiPar.Show()

        End Select

    End Sub

    Private Sub Mnu_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Help.Click

        ' get the url 
        Dim p1 As String = "http://www.simulations.example/ei_learningzone_makingdecisions_jobprogression.aspx"
        Try
            System.Diagnostics.Process.Start(p1)
        Catch ex As Exception
            MsgBox("Could not start the default browser")
        End Try

    End Sub

    Private Sub Validate_Data()

        ' routine is called when the period changes 
        '             when the value within a cell changes in the labour grid 
        '             when the menu commit option is selected
        '             when the screen is closed
        '             the menu decision options are selected 

        ' triggers a data check 
        ' then establishes whether the data displayed on the form is valid or not (for the current period)
        ' should throw only one error at a time

        m_data_ok = True

        ' we want to check the following
        '       o.	they cannot take on more new recruits than they have available in the labour market
        ' only do the checks when looking at a period's details where lab decisions can be made:-

        If m_dec_mode_edit = False Then
            Exit Sub
        End If

        ' check the number available to transfer in from idle pool 
        Dim tot_to_lp As Single = 0
        Dim select_string As String

        ' New recruits are summed over every job of the current period and checked as one total
        ' against the period limit.
        If m_njip > 0 Then

            select_string = "tdo_per = " & g_dec_per
            Dim foundrows() As System.Data.DataRow
            foundrows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(select_string, "joo_jobnum")
            Dim rowtdo As DataRow

            For Each rowtdo In foundrows
                tot_to_lp = tot_to_lp + rowtdo("tdo_ownlabnew")
            Next rowtdo
            ' check overall total for new headcount 
            If tot_to_lp > m_row_tdg("tdg_newrecruitlimit") Then
                select_string = "The number of new recruits you can take on this period cannot exceed " _
                & m_row_tdg("tdg_newrecruitlimit") & " this period."
                MessageBox.Show(select_string, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                m_data_ok = False
                Exit Sub
            End If
        End If

        ' Relies on Recalculate_Pool_Details having just refreshed this label.
        If Val(lbl_ilendper.Text) < 0 Then
            select_string = "The Idle Labour Pool size at the end of the Period cannot be negative."
            MessageBox.Show(select_string, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            m_data_ok = False
            Exit Sub
        End If

    End Sub

    Private Sub Display_Data()

        ' establish the periods to be displayed

        Dim select_string As String
        Dim foundrows() As System.Data.DataRow

        Dim validated As Boolean = True
        LB_Options_Tdo.Visible = False

        ' setup the general variables - this picks up ilp from last period

        select_string = "tdg_per = " & g_dec_per
        foundrows = m_dataset_db.Tables("teams_decisions_general").Select(select_string)
        ' A general-decisions row must exist for the selected period; m_row_tdg is later read for
        ' the recruit limit.
        m_row_tdg = foundrows(0)

        ' link the binding sources to the teams decision variables primary 

        Bindingsource_Tdg.Filter = select_string

        ' set the filters in teams decisions ongoing jobs 
        ' and count the number of jobs in there

        select_string = "tdo_per = " & g_dec_per
        foundrows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(select_string)
        m_njip = foundrows.Count
        BindingSource_Tdo.Filter = select_string
        BindingSource_Tdo.MoveFirst()
        ' With no jobs the grid has no row 0 to read, so the option box is not set up.
        If Not m_njip = 0 Then Setup_Tdo_Options(BindingSource_Tdo.Position)

        ' set the labour pool values

        lbltdg_noidllab.Text = CType(m_row_tdg("tdg_noidllab"), String)

        ' set the result grid values - get the section name out of the tables
        Dim rowtdo As DataGridViewRow
        For Each rowtdo In DGV_Results_Tdo.Rows
            select_string = "joo_jobnum = " & rowtdo.Cells("joo_jobnum").Value
            foundrows = m_dataset_db.Tables("jobs_on_offer").Select(select_string)
            Dim row2joo As DataRow
            ' Every job in the grid must have a matching jobs_on_offer row to supply its sector.
            row2joo = foundrows(0)
            Dim ch_field, ctx_string As String
            ctx_string = ""
            ch_field = "joo_sect"
            Text_To_Int_Conversion(ctx_string, row2joo(ch_field), 1, "JOB_SECTOR")
            rowtdo.Cells("tdo_sectshort").Value = ctx_string
        Next rowtdo

        Recalculate_Pool_Details()

        ' if not in edit mode then hide certain buttons and the tdo grid 

        If m_dec_mode_edit = False Then
            Mnu_Key_Information.Visible = False
            Mnu_Help.Visible = False
            Pan_Decisions.Enabled = False
            DGV_Results_Tdo.ClearSelection()
            LB_Options_Tdo.Visible = False
        ElseIf m_dec_mode_edit = validated Then
            Mnu_Key_Information.Visible = True
            Mnu_Help.Visible = True
            Pan_Decisions.Enabled = True
        End If

    End Sub

    Private Sub DGV_Results_Tdo_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DGV_Results_Tdo.CellValidating

        Dim check_val As Single
        Dim errint As Boolean = False

        ' These are the editable columns by position: 9-12 are own labour from pool, new, to pool
        ' and paid off, and 15-16 are subcontract take on and lay off. Reordering the grid columns
        ' in the designer silently changes which cells are checked.
        If e.ColumnIndex = 9 Or e.ColumnIndex = 10 Or e.ColumnIndex = 11 Or e.ColumnIndex = 12 Or _
            e.ColumnIndex = 15 Or e.ColumnIndex = 16 Then
            ' Confirm that the value is an integer >= zero
            If e.FormattedValue.ToString() = String.Empty Then
                ' An empty cell is rejected explicitly because Val of an empty string is 0 and
                ' would pass the checks below.
                errint = True
            Else
                check_val = Val(e.FormattedValue.ToString())
                ' Val reads only the leading number, so "3x" is accepted as 3. A value like 2.5
                ' fails because it differs from its rounded value.
                If check_val < 0 Or Not check_val = Math.Round(check_val, 0) Then
                    errint = True
                End If
            End If

            If errint Then
                e.Cancel = True
                MessageBox.Show("You must enter an integer value >= 0", "Invalid Value!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

        End If

    End Sub

    Private Sub Dgv_Results_Tdo_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Results_Tdo.RowEnter
        Setup_Tdo_Options(e.RowIndex)
    End Sub

    Private Sub Setup_Tdo_Options(ByVal p1 As Integer)

        ' p1 represents the row in the grid to setup options for 

        ' exit if there is no job on the row

        m_jobnum = CInt(DGV_Results_Tdo.Item("joo_jobnum", p1).Value)
        If m_jobnum = 0 Then Exit Sub

        ' clear the option box and add the item for the job 

        LB_Options_Tdo.Visible = True
        With LB_Options_Tdo
            .Items.Clear()
            .Items.Add("Display details for job " & m_jobnum)
        End With

    End Sub

    Private Sub LB_Options_Tdo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Tdo.Click

        If LB_Options_Tdo.SelectedIndex < 0 Then Exit Sub
        Dim option_string As String = LB_Options_Tdo.Items(LB_Options_Tdo.SelectedIndex).ToString
        ' The action is chosen by the first three characters of the option text, so "Dis" must
        ' match the wording added in Setup_Tdo_Options.
        Dim p1 As String = option_string.Substring(0, 3)
        Select Case p1
            Case "Dis"
                JobNumber = m_jobnum
                ' Closing and clearing the default instance makes Show build a new form, which
                ' picks up the new JobNumber.
                EiFrmTemAnaJobInd.Close()
                EiFrmTemAnaJobInd = Nothing
                EiFrmTemAnaJobInd.Show()
        End Select

    End Sub

    Private Sub txttdg_ilpayoff_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txttdg_ilpayoff.Validating
        Dim msgstring As String
        ' validation rules:
        ' 1. given value must round to between 0 and 1,000

        If Val(txttdg_ilpayoff.Text) < 0 Or Val(txttdg_ilpayoff.Text) > 1000 Then
            txttdg_ilpayoff.Text = "0"
        Else
            txttdg_ilpayoff.Text = Math.Round(Val(txttdg_ilpayoff.Text), 0)
        End If

        '2. Can't layoff more that the number in the IL pool 

        If Val(txttdg_ilpayoff.Text) > Val(lbltdg_noidllab.Text) Then
            msgstring = "You cannot lay off more men than are in the pool."
            MsgBox(msgstring, MsgBoxStyle.Critical, "Validating Decisions")
            txttdg_ilpayoff.Text = "0"
        End If

        Recalculate_Pool_Details()

    End Sub

    Private Sub BindingSource_Tdo_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource_Tdo.CurrentChanged

        ' when a row in the data grid changes then perhaps all needs to be recalculated 
        Validate_Labour_Changes()
        Recalculate_Pool_Details()

    End Sub

    Private Sub Validate_Labour_Changes()

        ' routine will loop thru all of the rate lines for the current period and 
        '   do the following if approriate:-
        ' 1. Ensure that all transfers are integers and have the same value for 
        '       identical parameters
        ' 2. Ensure that the on site labour totals cannot go negative
        '
        ' sets all the various figures on screen to be equal
        ' deals primarily with own labour and subcontract labour 

        Dim no1 As Single
        Dim trans_from_loc As Integer
        Dim trans_to_loc As Integer
        Dim tot_trans As Integer
        Dim onsite_end_of_period As Integer
        Dim onsite_end_of_per_sc As Integer
        Dim msgstring As String

        ' get the data from the relevant line
        Dim select_string As String
        select_string = "tdo_per = " & g_dec_per
        Dim foundrows() As DataRow
        foundrows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(select_string, "joo_jobnum")

        Dim rowtdo As DataRow
        For Each rowtdo In foundrows

            ' establish whether the transfers on to and off the site are integers 
            '   if not force them to be integers


            no1 = Math.Round(rowtdo("tdo_ownlabti"), 0)
            ' Math.Round uses banker's rounding by default, so 2.5 becomes 2 and 3.5 becomes 4.
            ' Negatives are then floored to zero.
            If no1 < 0 Then no1 = 0
            rowtdo("tdo_ownlabti") = no1

            no1 = Math.Round(rowtdo("tdo_ownlabnew"), 0)
            If no1 < 0 Then no1 = 0
            rowtdo("tdo_ownlabnew") = no1

            no1 = Math.Round(rowtdo("tdo_ownlabto"), 0)
            If no1 < 0 Then no1 = 0
            rowtdo("tdo_ownlabto") = no1

            no1 = Math.Round(rowtdo("tdo_ownlabpay"), 0)
            If no1 < 0 Then no1 = 0
            rowtdo("tdo_ownlabpay") = no1

            trans_from_loc = CInt(rowtdo("tdo_ownlabti"))
            trans_to_loc = CInt(rowtdo("tdo_ownlabto"))


            ' remove any impossible clashes in the data e.g. on both transfers to and from the pool

            If trans_from_loc <> 0 Or trans_to_loc <> 0 Then
                ' Transfers are kept one-sided per job. For example, 5 from the pool and 2 to it
                ' become 3 from and 0 to, while 2 from and 5 to become 0 from and 3 to.
                tot_trans = trans_from_loc - trans_to_loc
                Select Case tot_trans

                    Case Is < 0
                        ' more to the idle pool than from; put them all in the to pool
                        rowtdo("tdo_ownlabti") = 0
                        rowtdo("tdo_ownlabto") = Math.Abs(tot_trans)
                    Case Is = 0
                        ' put all values at zero as they cancel out anyway
                        rowtdo("tdo_ownlabti") = 0
                        rowtdo("tdo_ownlabto") = 0
                    Case Is > 0
                        ' net more from the idle pool and so reflect this in the figures
                        rowtdo("tdo_ownlabti") = tot_trans
                        rowtdo("tdo_ownlabto") = 0
                End Select
            End If

            trans_from_loc = CInt(rowtdo("tdo_sublabadd"))
            trans_to_loc = CInt(rowtdo("tdo_sublabrel"))

            ' remove any impossible clashes in the data e.g. on both taking on and laying off

            If trans_from_loc <> 0 Or trans_to_loc <> 0 Then
                ' Same netting for subcontractors. For example, take on 4 and lay off 6 becomes
                ' take on 0 and lay off 2.
                tot_trans = trans_from_loc - trans_to_loc
                Select Case tot_trans

                    Case Is < 0
                        ' more laid off than taken on; put them all in the lay off
                        rowtdo("tdo_sublabadd") = 0
                        rowtdo("tdo_sublabrel") = Math.Abs(tot_trans)
                    Case Is = 0
                        ' put all values at zero as they cancel out anyway
                        rowtdo("tdo_sublabadd") = 0
                        rowtdo("tdo_sublabrel") = 0
                    Case Is > 0
                        ' net more taken on and so reflect this in the figures
                        rowtdo("tdo_sublabadd") = tot_trans
                        rowtdo("tdo_sublabrel") = 0
                End Select
            End If

            ' now recalulate the onsite labour 

            onsite_end_of_period = CInt(rowtdo("tdo_ownlabstart") + rowtdo("tdo_ownlabti") + _
                                        rowtdo("tdo_ownlabnew") - rowtdo("tdo_ownlabto") - rowtdo("tdo_ownlabpay"))

            ' if it goes negative then change the transfers back to zero and reset the total labour as well 

            If onsite_end_of_period < 0 Then
                msgstring = "For job " & rowtdo("joo_jobnum") & " your own labour on site this period cannot be negative." & EiModSubsPm.g_crlf_twice
                msgstring = msgstring & "All own labour transfers have been reset back to zero."
                rowtdo("tdo_ownlabti") = 0
                rowtdo("tdo_ownlabnew") = 0
                rowtdo("tdo_ownlabto") = 0
                rowtdo("tdo_ownlabpay") = 0

                onsite_end_of_period = rowtdo("tdo_ownlabstart")
                MessageBox.Show(msgstring, "Own Labour Entry", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End If

            onsite_end_of_per_sc = CInt(rowtdo("tdo_sublabstart") + rowtdo("tdo_sublabadd") - rowtdo("tdo_sublabrel"))

            ' if it goes negative then change the transfers back to zero and reset the total labour as well 

            If onsite_end_of_per_sc < 0 Then
                msgstring = "For job " & rowtdo("joo_jobnum") & " your subcontract labour on site this period cannot be negative." & EiModSubsPm.g_crlf_twice
                msgstring = msgstring & "All subcontract labour transfers have been reset back to zero."
                rowtdo("tdo_sublabadd") = 0
                rowtdo("tdo_sublabrel") = 0
                onsite_end_of_per_sc = CInt(rowtdo("tdo_sublabstart"))
                MessageBox.Show(msgstring, "Subcontract Labour Entry", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            End If

            ' put the results onto the screen 

            rowtdo("tdo_ownlaballoc") = onsite_end_of_period
            rowtdo("tdo_sublaballoc") = onsite_end_of_per_sc
            rowtdo("tdo_totlaballoc") = onsite_end_of_period + onsite_end_of_per_sc
        Next rowtdo

    End Sub

    Private Sub Recalculate_Pool_Details()

        ' recalculates the detailed numbers (and status) for the idle labour pool 

        Dim free_people As Integer = CInt(Val(lbltdg_noidllab.Text) - Val(txttdg_ilpayoff.Text))
        lbl_ilavail.Text = CType(free_people, String)

        ' calculate the net transfers in and out

        Dim net_trans_ilp As Integer
        ' Reads grid cells rather than the table, so it relies on the binding filter showing only
        ' the current period.
        If m_njip > 0 Then
            For Each row2tdo As DataGridViewRow In DGV_Results_Tdo.Rows
                ' Net flow into the pool is the sum over the visible rows of (to pool - from
                ' pool). For example, rows (to 4, from 1) and (to 0, from 6) give 3 - 6 = -3, so
                ' the pool ends at 15 - 3 = 12.
                net_trans_ilp = net_trans_ilp + row2tdo.Cells("tdo_ownlabto").Value _
                                - row2tdo.Cells("tdo_ownlabti").Value
            Next row2tdo
        End If
        lbl_iltran.Text = CType(net_trans_ilp, String)

        ' compute the number in the ILP at end of period

        Dim nilp_end As Integer = free_people + net_trans_ilp
        lbl_ilendper.Text = nilp_end

        ' A negative end-of-period pool is flagged in red here and blocks saving in Validate_Data.
        Select Case nilp_end
            Case Is < 0

                lbl_ilendper.BackColor = Color.Red
                lbl_ilendper.ForeColor = Color.White

            Case Else

                lbl_ilendper.BackColor = Color.FromArgb(255, 255, 192)
                lbl_ilendper.ForeColor = Color.Black

        End Select


    End Sub


End Class
