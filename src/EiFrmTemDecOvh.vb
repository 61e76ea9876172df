''' <summary>
''' Lets a team review earlier periods' overhead decisions and make them for the active period. The
''' decisions cover company staffing for marketing and other overheads, plus each sector's marketing
''' effort split and preferences. Load fills one DataSet with three tables for the team, binds two
''' views of the overheads table and one of the sectors table, builds a per-period menu, then calls
''' Change_Period, which picks edit or review mode and calls Display_Data to filter every view by
''' g_dec_per. Validate_Data controls both period switches and closing through m_data_ok, and
''' FormClosing writes overheads and sectors back only after it passes.
''' </summary>
Public Class EiFrmTemDecOvh
    ''' <summary>
    ''' One DataSet holds all three tables, so the binding sources, Validate_Data's Select calls and
    ''' the adapters' Update calls all work on the same in-memory rows.
    ''' </summary>
    Dim m_dataset_db As New DataSet
    ''' <summary>
    ''' Command builders are created just before Update in FormClosing; they generate the insert,
    ''' update and delete commands from each adapter's select text.
    ''' </summary>
    Dim m_myBuilder_tdoh As OleDb.OleDbCommandBuilder
    Dim m_myBuilder_tds As OleDb.OleDbCommandBuilder
    Dim m_dataAdapter_tdoh As OleDb.OleDbDataAdapter
    Dim m_dataAdapter_tds As OleDb.OleDbDataAdapter
    Dim m_dataAdapter_tdo As OleDb.OleDbDataAdapter

    ''' <summary>
    ''' Result of the last Validate_Data call, read by FormClosing and Change_Period to decide
    ''' whether to go on.
    ''' </summary>
    Dim m_data_ok As Boolean
    ''' <summary>
    ''' True only while the active period is shown and still open for decisions; when False,
    ''' Validate_Data passes without checking anything.
    ''' </summary>
    Dim m_dec_mode_edit As Boolean
    ''' <summary>
    ''' Period currently on screen; 0 means none yet, which lets the first Change_Period skip
    ''' validation.
    ''' </summary>
    Dim m_old_dec_per As Integer

    Private Sub EiFrmTemDecOvh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Rebind_Grids_On_New_List(Me)
        Dim sql_string As String
        Dim m_tem_period As Integer
        Dim tem_periodx As String
        Dim cpcx As String

        Try
            'get teams_decisions_overheads data
            sql_string = "select * from teams_decisions_overheads where tem_num = ?"
            ' Each query uses the OLE DB positional placeholder, filled from g_tem_num, so all
            ' three tables hold only this team's rows for every period, and later filtering by
            ' period is done in memory.
            m_dataAdapter_tdoh = New OleDb.OleDbDataAdapter(sql_string, Connection)
            m_dataAdapter_tdoh.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            m_dataAdapter_tdoh.Fill(m_dataset_db, "teams_decisions_overheads")

            'get teams_decisions_sectors data
            sql_string = "select * from teams_decisions_sectors where tem_num = ?"
            m_dataAdapter_tds = New OleDb.OleDbDataAdapter(sql_string, Connection)
            m_dataAdapter_tds.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            m_dataAdapter_tds.Fill(m_dataset_db, "teams_decisions_sectors")

            'get teams_decisions_ongoing_jobs data needed for projected turnover calcuations.
            sql_string = "select * from teams_decisions_ongoing_jobs where tem_num = ?"
            m_dataAdapter_tdo = New OleDb.OleDbDataAdapter(sql_string, Connection)
            m_dataAdapter_tdo.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            m_dataAdapter_tdo.Fill(m_dataset_db, "teams_decisions_ongoing_jobs")

        Catch ex As Exception
            ' Closing here runs FormClosing, where Validate_Data passes straight away because
            ' m_dec_mode_edit is still False.
            sql_string = "Failed filling of the datastore in EiFrmTemDecOvh/EiFrmTemDecOvh_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(sql_string)
            Me.Close()
            Exit Sub
        End Try

        ' Two binding sources share the overheads table but are given different filters in
        ' Display_Data: the marketing one shows overhead number 1 and the other one shows numbers
        ' 2 to 4.
        Bindingsource_Tdoh_Mrk.DataSource = m_dataset_db
        Bindingsource_Tdoh_Mrk.DataMember = "teams_decisions_overheads"

        Bindingsource_Tds.DataSource = m_dataset_db
        Bindingsource_Tds.DataMember = "teams_decisions_sectors"
        Bindingsource_Tds.Sort = "tds_sect asc"

        Bindingsource_Tdoh_Oth.DataSource = m_dataset_db
        Bindingsource_Tdoh_Oth.DataMember = "teams_decisions_overheads"
        Bindingsource_Tdoh_Oth.Sort = "tdoh_ohno asc"

        'populate "Change period" menu with one item per period
        For m_tem_period = 1 To TeamCpc
            tem_periodx = ""
            Text_To_Int_Conversion(tem_periodx, m_tem_period, 1, "PERIOD_STATUS_LONG")
            cpcx = "Completed"
            ' This is the same test Change_Period uses to switch on edit mode, so the item
            ' labelled Active is the only period that opens for editing.
            If m_tem_period = TeamCpc And (g_compstat <> 2 Or Not g_tem_eycomp) Then
                cpcx = "Active"
            End If
            ' Mnu_Change_Period_Click reads the period number back out of this text between
            ' "Period " and " in the", so the format must stay as built here.
            tem_periodx = "Period " & m_tem_period & " in the " & tem_periodx & " (" & cpcx & ")"
            Dim newMenuItem As ToolStripItem = Mnu_Change_Period.DropDownItems.Add(tem_periodx)
            ' Every item shares one handler, which tells the periods apart only by the text of the
            ' item clicked.
            AddHandler newMenuItem.Click, AddressOf Mnu_Change_Period_Click
        Next m_tem_period

        'display current period's data
        m_old_dec_per = 0
        Change_Period(g_dec_per)

        'align dgv column headers
        Dgv_Results_MrkStaff.Columns.Item("tdoh_curcompnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_MrkStaff.Columns.Item("tdoh_reqcompnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        Dgv_Results_MrkEffort.Columns.Item("tds_desc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Dgv_Results_MrkEffort.Columns.Item("tds_curmaohsplit").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_MrkEffort.Columns.Item("tds_curcountrypreference").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_MrkEffort.Columns.Item("tds_curjobsizepreference").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_MrkEffort.Columns.Item("tds_reqmaohsplit").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_MrkEffort.Columns.Item("tds_reqcountrypreference").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_MrkEffort.Columns.Item("tds_reqjobsizepreference").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        Dgv_Results_OthStaff.Columns.Item("tdoh_desc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Dgv_Results_OthStaff.Columns.Item("tdoh_curcompnumstaff_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_OthStaff.Columns.Item("tdoh_reqcompnumstaff_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_OthStaff.Columns.Item("tdoh_reqagennumstaff_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter


    End Sub

    Private Sub EiFrmTemDecOvh_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '***************************************************************************************
        'Purpose:   The screen will only be closed if the validation of entered data suceeds.
        '***************************************************************************************

        Validate_Data()
        ' Cancelling the close keeps the form open so the user can correct the value that
        ' Validate_Data has already reported.
        If Not m_data_ok Then
            e.Cancel = True
            Exit Sub
        End If

        ' Clearing the shared period and enabling the main menu entry again marks the decisions
        ' screen as no longer in use.
        g_dec_per = 0
        EiFrmTemMnu.Mnu_Making_Decisions.Enabled = True

        Try
            ' EndEdit pushes any edit still pending in a grid row into the DataTable; without it
            ' the last change would not reach Update.
            Bindingsource_Tdoh_Mrk.EndEdit()
            Bindingsource_Tdoh_Oth.EndEdit()
            Bindingsource_Tds.EndEdit()

            ' The overheads and sectors tables are written back here, but the ongoing jobs table
            ' is not. If Update throws, only a message is shown and the form still closes.
            m_myBuilder_tdoh = New OleDb.OleDbCommandBuilder(m_dataAdapter_tdoh)
            m_dataAdapter_tdoh.Update(m_dataset_db, "teams_decisions_overheads")

            m_myBuilder_tds = New OleDb.OleDbCommandBuilder(m_dataAdapter_tds)
            m_dataAdapter_tds.Update(m_dataset_db, "teams_decisions_sectors")

        Catch ex As Exception
            MsgBox("failed to update database in EiFrmTemDecOvh/EiFrmTemDecOvh_FormClosing")
        End Try

    End Sub

    Private Sub Mnu_Change_Period_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Change_Period.Click

        '***************************************************************************************
        'Purpose:   Handle period changes.
        '***************************************************************************************
        Dim periodx As Integer
        Dim selected_menu_item As ToolStripDropDownItem
        Dim temp_string As String

        selected_menu_item = sender
        ' The parent menu itself is wired through Handles, so a click on it arrives here too and
        ' is ignored.
        If selected_menu_item.Name = "Mnu_Change_Period" Then
            Exit Sub
        End If

        Dim m_first_char_first_digit As Integer
        Dim m_final_char_last_digit As Integer
        Dim m_length_no As Integer

        ' Worked example: for "Period 12 in the ..." the first InStr gives 1 and the second gives
        ' 10, so the end is 9 and the length is 9 - 1 - 6 = 2. Mid then starts at 8 and returns
        ' "12".
        m_first_char_first_digit = InStr(selected_menu_item.Text, "Period ")
        m_final_char_last_digit = InStr(selected_menu_item.Text, " in the") - 1
        m_length_no = m_final_char_last_digit - m_first_char_first_digit - 6
        temp_string = Mid(selected_menu_item.Text, m_first_char_first_digit + 7, m_length_no)
        ' The string is converted to Integer implicitly; the text built in Load always puts digits
        ' here.
        periodx = temp_string
        Change_Period(periodx)

    End Sub
    Private Sub Change_Period(ByVal p1 As Integer)

        '***************************************************************************************
        'Purpose:  Manage the change of period
        Dim m_data_validated As Boolean
        Dim tem_description As String
        Dim temp_str As String

        m_data_validated = False
        ' Three cases: nothing shown yet switches without checks, the same period again does
        ' nothing, and any other period switches only after the current entries pass
        ' Validate_Data.
        Select Case m_old_dec_per
            Case Is = 0
                m_data_validated = True
            Case p1
                'the period already shown was selected again, so nothing changes
            Case Else
                'leaving a used period selected in the menu

                'Check that the old data has converged to the datastore
                Bindingsource_Tdoh_Mrk.EndEdit()
                Bindingsource_Tds.EndEdit()
                Bindingsource_Tdoh_Oth.EndEdit()

                'Validate data
                Validate_Data()

                If m_data_ok Then
                    m_data_validated = True
                End If
        End Select

        ' When validation fails, g_dec_per and m_old_dec_per keep their old values, so the screen
        ' stays on the period with the error.
        If m_data_validated Then
            g_dec_per = p1
            m_dec_mode_edit = False
            ' Edit mode is turned on only for the last period TeamCpc, and only when g_compstat is
            ' not 2 or g_tem_eycomp is False. Every other period is read-only.
            If g_dec_per = TeamCpc And (g_compstat <> 2 Or Not g_tem_eycomp) Then
                m_dec_mode_edit = True
            End If

            Display_Data()
            tem_description = ""
            Text_To_Int_Conversion(tem_description, g_dec_per, 1, "PERIOD_STATUS_LONG")
            temp_str = "REVIEWING"
            If g_dec_per = TeamCpc And (g_compstat <> 2 Or Not g_tem_eycomp) Then
                temp_str = "MAKING"
            End If
            Me.Text = temp_str & " Overhead decisions for period " & g_dec_per & " in the " & tem_description

            ' Recording the period shown lets the next call detect a reselection and decide
            ' whether validation is needed.
            m_old_dec_per = g_dec_per
        End If

    End Sub
    Private Sub Mnu_Key_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Mnu_Key_Information_Ip.Click, Mnu_Key_Information_Mt.Click, Mnu_Key_Information_Os.Click

        Dim selected_menu_item As ToolStripDropDownItem
        selected_menu_item = sender

        Select Case selected_menu_item.Name

            Case "Mnu_Key_Information_Ip"
                g_mode_string(1, 1) = "OVH"
                ' Setting a default form instance to Nothing makes the next reference create a new
                ' form, so it opens fresh and reads the g_mode_string just set.
                EiFrmTemIiPar.Close()
                EiFrmTemIiPar = Nothing
                EiFrmTemIiPar.Show()

            Case "Mnu_Key_Information_Mt"
                EiFrmTemIiMt.Close()
                EiFrmTemIiMt = Nothing
                ' This screen is shown modally, unlike the other two, so the decisions form waits
                ' until it is closed.
                EiFrmTemIiMt.ShowDialog()

            Case "Mnu_Key_Information_Os"
                g_mode_string(1, 1) = "HEAD OFFICE"
                EiFrmTemAnaOvhPerf.Close()
                EiFrmTemAnaOvhPerf = Nothing
                EiFrmTemAnaOvhPerf.Show()


        End Select

    End Sub

    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Help.Click

        Dim myurl As String
        myurl = "http://www.simulations.example/ei_learningzone_makingdecisions_overheads.aspx"
        Try
            ' Process.Start with a web address asks the shell to open it in the default browser.
            ' Any failure is caught and reported.
            System.Diagnostics.Process.Start(myurl)
        Catch ex As Exception
            MsgBox("Could not start the default browser")
        End Try

    End Sub

    Private Sub Display_Data()
        '***************************************************************************************
        'Purpose:   Sets the screen decision values to be those from the database for the current
        'period, in Make or Review mode.

        Dim filterx As String

        'Filter the overheads table on period 
        filterx = "tdoh_per = " & g_dec_per & " and tdoh_ohno = 1"
        ' Filter strings use the DataView expression syntax, e.g. period 3 gives "tdoh_per = 3 and
        ' tdoh_ohno = 1".
        Bindingsource_Tdoh_Mrk.Filter = filterx
        Dgv_Results_MrkStaff.ClearSelection()

        'Filter the sectors table on period and order by sector id. 
        filterx = "tds_per = " & g_dec_per
        Bindingsource_Tds.Filter = filterx
        Bindingsource_Tds.Sort = "tds_sect asc"
        ' The preference lists are shown only when the period has sector rows; review mode hides
        ' them again below.
        If Bindingsource_Tds.Count <> 0 Then
            LB_Options_MrkEffort_Cou.Visible = True
            LB_Options_MrkEffort_Js.Visible = True
        End If

        'Filter the overheads table on period and order by TDOH_OHNO = 2,3,4. 
        filterx = "tdoh_per = " & g_dec_per & " and tdoh_ohno >= 2 and tdoh_ohno <= 4"
        Bindingsource_Tdoh_Oth.Filter = filterx
        Bindingsource_Tdoh_Oth.Sort = "tdoh_ohno asc"

        'Screen totals
        Screen_Calculations()

        'Decision / Review

        If m_dec_mode_edit = False Then


            Mnu_Key_Information.Visible = False
            Mnu_Help.Visible = False
            Btn_Projected_Turnover.Visible = False

            Dgv_Results_MrkStaff.ClearSelection()
            Dgv_Results_MrkEffort.ClearSelection()
            Dgv_Results_OthStaff.ClearSelection()
            LB_Options_MrkEffort_Cou.Visible = False
            LB_Options_MrkEffort_Js.Visible = False
            ' Disabling the panel is what makes review mode read-only; the grids keep showing data
            ' but cannot be edited.
            Pan_Decisions.Enabled = False

        ElseIf m_dec_mode_edit = True Then

            Mnu_Key_Information.Visible = True
            Mnu_Help.Visible = True
            Btn_Projected_Turnover.Visible = True

            Pan_Decisions.Enabled = True

        End If


    End Sub

    ''' <summary>
    ''' Sums the required split of every row visible in the effort grid, which holds only the
    ''' current period's sectors. For example, 40, 35 and 25 show "100 %" on yellow, while 40, 35
    ''' and 20 show "95 %" on red.
    ''' </summary>
    Private Sub Screen_Calculations()
        '***************************************************************************************
        'Purpose:   Total the marketing effort % splits of the sectors.

        Dim tds_maohsplit_calc As Integer

        'tds_maohsplit 
        'Add together every maohsplit.
        For Each row As DataGridViewRow In Dgv_Results_MrkEffort.Rows
            ' Cell values are added through late binding into an Integer, so each required split
            ' is treated as a whole number.
            tds_maohsplit_calc += row.Cells("tds_reqmaohsplit").Value
        Next
        ' Validate_Data compares this exact text with "100 %", so the format of the label is part
        ' of the rule.
        lbl_totmrksplit.Text = tds_maohsplit_calc & " %"
        If tds_maohsplit_calc <> 100 Then
            lbl_totmrksplit.BackColor = Color.Red
            lbl_totmrksplit.ForeColor = Color.White
        Else
            lbl_totmrksplit.BackColor = Color.FromArgb(255, 255, 128)
            lbl_totmrksplit.ForeColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Runs three checks in order and stops at the first group that fails. Each failure shows a
    ''' message, moves focus to the grid concerned and sets m_data_ok to False.
    ''' </summary>
    Private Sub Validate_Data()

        '***************************************************************************************
        'Purpose:  This sub performs the validation of the entered data


        m_data_ok = True
        If m_dec_mode_edit = False Then Exit Sub

        'company staffing levels
        Dim sql_string As String
        Dim msg_string As String
        Dim m_array() As DataRow
        Dim this_row As DataRow
        Dim coastaffing_absmaxseclevchgx As Integer
        Dim temx As Object

        'Check company staffing and marketing effort absmaxseclevchg for each period
        sql_string = "tdoh_per = " & g_dec_per
        ' Rows are ordered by overhead number so the row numbered 1 is read first and supplies the
        ' sector change limit used further down.
        m_array = m_dataset_db.Tables("teams_decisions_overheads").Select(sql_string, "tdoh_ohno asc")
        For Each this_row In m_array
            If this_row("tdoh_ohno") = 1 Then
                ' If the period has no row numbered 1, the limit stays 0, and then any change in a
                ' sector split fails the effort check.
                coastaffing_absmaxseclevchgx = this_row("tdoh_ohmaxsecchg")
            End If
            ' Only increases are limited. For example, current 10, required 14 and a limit of 3
            ' give 4 > 3, which fails, while any reduction passes.
            If (this_row("tdoh_reqcompnumstaff") - this_row("tdoh_curcompnumstaff")) > this_row("tdoh_ohcompaddnumempper") Then
                sql_string = "You cannot employ more than " & this_row("tdoh_ohcompaddnumempper") & _
                " additional " & this_row("tdoh_desc") & " company staff in a period."
                MessageBox.Show(sql_string, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                m_data_ok = False
                temx = this_row("tdoh_ohno")
                If temx = 1 Then
                    Dgv_Results_MrkStaff.Focus()
                Else
                    Dgv_Results_OthStaff.Focus()
                    ' For other overheads the binding source is moved to the failing row so the
                    ' user lands on the value to correct.
                    Bindingsource_Tdoh_Oth.Position = Bindingsource_Tdoh_Oth.Find("tdoh_ohno", this_row("tdoh_ohno"))
                End If
                Exit Sub
            End If
        Next this_row
        Dim m_absdiff As Integer
        Dim tds_row As DataRow
        Dim m_marketingeffort_error As Boolean = False
        msg_string = "The absolute change in % Marketing effort directed into a sector cannot exceed " & coastaffing_absmaxseclevchgx & g_crlf_twice & _
        "You have exceeded the permitted change in the following sectors :- " & g_crlf_twice
        sql_string = "tds_per = " & g_dec_per
        m_array = m_dataset_db.Tables("teams_decisions_sectors").Select(sql_string, "tds_sect asc")
        For Each tds_row In m_array
            ' The change is measured both ways. For example, current 30 and required 22 give 8,
            ' which fails against a limit of 5.
            m_absdiff = Math.Abs(tds_row("tds_reqmaohsplit") - tds_row("tds_curmaohsplit"))
            If m_absdiff > coastaffing_absmaxseclevchgx Then
                m_marketingeffort_error = True
                ' Every sector over the limit is added to one message, so the user sees all of
                ' them at once.
                msg_string = msg_string & tds_row("tds_desc") & g_crlf_single
            End If
        Next tds_row
        If m_marketingeffort_error Then
            MessageBox.Show(msg_string, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            m_data_ok = False
            Dgv_Results_MrkEffort.Focus()
            Exit Sub
        End If

        'check that the MAOH sector splits =100%
        Screen_Calculations()
        If lbl_totmrksplit.Text <> "100 %" Then
            msg_string = "Marketing Overhead sector splits must sum to 100%."
            MessageBox.Show(msg_string, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            m_data_ok = False
            Dgv_Results_MrkEffort.Focus()
            Exit Sub
        End If

        'if here then all data is ok


    End Sub

    Private Sub Dgv_Results_MrkEffort_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results_MrkEffort.RowEnter

        ' The preference lists are rebuilt each time a sector row is entered.
        Setup_Options(e.RowIndex)

    End Sub

    Private Sub Setup_Options(ByVal p1 As Integer)
        '***************************************************************************************
        'Purpose:   Set up the listbox options before they are displayed
        '
        'check or setup options for maoh

        With LB_Options_MrkEffort_Cou
            ' Clearing first stops the entries from multiplying on every row change.
            .Items.Clear()
            .Items.Add("No preference")
            .Items.Add("Prefer UK jobs")
            .Items.Add("Prefer Overseas jobs")
        End With
        With LB_Options_MrkEffort_Js
            .Items.Clear()
            .Items.Add("No preference")
            .Items.Add("Prefer large jobs")
            .Items.Add("Prefer medium jobs")
            .Items.Add("Prefer small jobs")
        End With

    End Sub

    Private Sub LB_Options_MrkEffort_Cou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Options_MrkEffort_Cou.Click

        'copy the user selected country preference to the datagridview
        Dim country_preference As String
        If LB_Options_MrkEffort_Cou.SelectedIndex < 0 Then Exit Sub
        country_preference = LB_Options_MrkEffort_Cou.Items(LB_Options_MrkEffort_Cou.SelectedIndex).ToString
        ' The chosen list text itself is stored in the current sector's preference cell. The row
        ' is taken from the sector binding source's position.
        Dgv_Results_MrkEffort.Item("tds_reqcountrypreference", Bindingsource_Tds.Position).Value = country_preference

    End Sub

    Private Sub LB_Options_MrkEffort_Js_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Options_MrkEffort_Js.Click

        'copy the user selected job size preference to the datagridview
        Dim jobsize_preference As String
        If LB_Options_MrkEffort_Js.SelectedIndex < 0 Then Exit Sub
        jobsize_preference = LB_Options_MrkEffort_Js.Items(LB_Options_MrkEffort_Js.SelectedIndex).ToString
        Dgv_Results_MrkEffort.Item("tds_reqjobsizepreference", Bindingsource_Tds.Position).Value = jobsize_preference

    End Sub

    Private Sub Bindingsource_Tds_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bindingsource_Tds.CurrentChanged
        'force a recalculation of the sector totals each time the current record is changed or edited
        Screen_Calculations()

    End Sub

    Private Sub Dgv_Results_MrkStaff_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Dgv_Results_MrkStaff.CellValidating

        'Must be integer >= 0
        Dim int_value As Single
        Dim disallow As Boolean = False

        ' Only column index 1 is checked. Val reads just the leading number, so "3.5", "-1" and an
        ' empty entry are rejected, while "12abc" is checked as 12.
        If e.ColumnIndex = 1 Then
            If e.FormattedValue.ToString = String.Empty Then
                disallow = True
            End If
            int_value = Val(e.FormattedValue.ToString)
            If int_value < 0 Or int_value <> Math.Round(int_value, 0) Then
                disallow = True
            End If
            If disallow Then
                ' Cancelling keeps the focus in the cell until an acceptable value is entered.
                e.Cancel = True
                MessageBox.Show("You must enter an integer value >= 0", "Invalid Value!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

    End Sub

    Private Sub Dgv_Results_MrkEffort_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Dgv_Results_MrkEffort.CellValidating

        'Must be integer >= 0
        Dim int_value As Single
        Dim disallow As Boolean = False

        ' Here only column index 4 of the sector grid is checked, with the same whole-number rule.
        If e.ColumnIndex = 4 Then
            If e.FormattedValue.ToString = String.Empty Then
                disallow = True
            End If
            int_value = Val(e.FormattedValue.ToString)
            If int_value < 0 Or int_value <> Math.Round(int_value, 0) Then
                disallow = True
            End If
            If disallow Then
                e.Cancel = True
                MessageBox.Show("You must enter an integer value >= 0", "Invalid Value!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

    End Sub

    Private Sub Dgv_Results_OthStaff_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Dgv_Results_OthStaff.CellValidating

        'Must be integer >= 0
        Dim int_value As Single
        Dim disallow As Boolean = False

        ' In this grid two columns, indexes 2 and 3, are checked with the same rule.
        If e.ColumnIndex = 2 Or e.ColumnIndex = 3 Then
            If e.FormattedValue.ToString = String.Empty Then
                disallow = True
            End If
            int_value = Val(e.FormattedValue.ToString)
            If int_value < 0 Or int_value <> Math.Round(int_value, 0) Then
                disallow = True
            End If
            If disallow Then
                e.Cancel = True
                MessageBox.Show("You must enter an integer value >= 0", "Invalid Value!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

    End Sub
    Private Sub Btn_Projected_Turnover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Projected_Turnover.Click
        Dim sql_string As String

        'display data
        Display_Data()

        'select the relevant rows from the tdo table
        sql_string = "tdo_per = " & g_dec_per
        ' The selected rows are handed over through the shared g_selectRows, so the projection
        ' form sees only this team's ongoing jobs for the period on screen.
        g_selectRows = m_dataset_db.Tables("teams_decisions_ongoing_jobs").Select(sql_string)

        'Display the form
        EiFrmTemDDProjtur.Close()
        ' Setting the form to Nothing creates a new projection form on the next reference, which
        ' then reads the rows just selected.
        EiFrmTemDDProjtur = Nothing
        EiFrmTemDDProjtur.Show()
    End Sub
End Class
