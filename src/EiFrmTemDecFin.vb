Imports System.Data.OleDb

''' <summary>
''' Screen for reviewing or making one team's financial decisions per period. It loads all of the
''' team's decision rows once, then filters them by period, and writes every period's changes back
''' when the form closes.
''' </summary>
Public Class EiFrmTemDecFin

    'The bindings in teams_decisions are usually 1:1 
    'with db and form (or text_box for m_data tables)

    ' form level data_set and builders
    Private m_dataset_db As New DataSet
    Private m_myBuilder_tdg As OleDbCommandBuilder
    Private m_myBuilder_tdi As OleDbCommandBuilder
    'form level data_adapter
    Private m_dataAdapter_inv As OleDbDataAdapter
    Private m_dataAdapter_tdg As OleDbDataAdapter
    Private m_dataAdapter_tdi As OleDbDataAdapter

    ' form level data rows
    Private m_row_tdg As DataRow
    'Other form level data
    Private data_bindings_completed As Boolean
    Private m_data_ok As Boolean       'Set by Validation routines.tru if data on screen is valid.
    Private m_dec_mode_edit As Boolean
    Private m_old_dec_per As Integer


    Private m_inv_num As Integer
    'The following are common to ana, view and edit versions of this form
    Private m_cbil As Single    'Maybe defined but not necessarily used
    Private m_cbrl As Single
    Private m_ivad As Single
    Private m_cbad As Single

    Private Sub EiFrmTemDecFin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        'Normally I would fill the have filled the data tables during form load, then bind to the controls
        'but could not get it to work (ie to update database correctly) as the update of the
        '2 tables is linked with a foreignkey, and you need the number supplied after insert of the
        'first table - the general one in this case.
        'Extract the data blithely from the 3 tables 
        'and then SELECT out or FILTER what we want

        Dim fill_string As String
        Dim err_str As String

        Try
            fill_string = "select * from investments"
            m_dataAdapter_inv = New OleDbDataAdapter(fill_string, Connection)
            m_dataAdapter_inv.Fill(m_dataset_db, "investments")

            fill_string = "select * from teams_decisions_general where tem_num = " & g_tem_num
            m_dataAdapter_tdg = New OleDbDataAdapter(fill_string, Connection)
            m_dataAdapter_tdg.Fill(m_dataset_db, "teams_decisions_general")

            fill_string = "select * from teams_decisions_investments where tem_num = " & g_tem_num
            m_dataAdapter_tdi = New OleDbDataAdapter(fill_string, Connection)
            m_dataAdapter_tdi.Fill(m_dataset_db, "teams_decisions_investments")

        Catch ex As Exception
            err_str = "Failed filling of the datastore in " & _
                "EiFrmTemDecFin/EiFrmTemDecFin_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(err_str)
            Me.Close()
            Exit Sub
        End Try

        'SET UP DATA BINDINGS
        '--------------------
        Bindingsource_Tdg.DataSource = m_dataset_db
        Bindingsource_Tdg.DataMember = "teams_decisions_general"
        txttdg_divpaid.DataBindings.Add("Text", Bindingsource_Tdg, "tdg_divpaid", True)
        txttdg_inccapbse.DataBindings.Add("Text", Bindingsource_Tdg, "tdg_inccapbse", True)
        txttdg_redcapbse.DataBindings.Add("Text", Bindingsource_Tdg, "tdg_redcapbse", True)

        Bindingsource_Tdi.DataSource = m_dataset_db
        Bindingsource_Tdi.DataMember = "teams_decisions_investments"
        ' Grid row indexes follow this sort. Setup_Options and LB_Options_Click index the grid by
        ' binding Position, which follows the same order.
        Bindingsource_Tdi.Sort = "tdi_name asc"

        'SET UP MENU OPTIONS
        '-------------------
        Dim idx As Integer
        Dim item As ToolStripItem
        Dim per_string As String
        Dim period_string As String
        Dim status_string As String

        For idx = 1 To TeamCpc
            per_string = ""
            Text_To_Int_Conversion(per_string, idx, 1, "PERIOD_STATUS_LONG")
            status_string = "Completed"
            ' This active-period test is repeated in Change_Period. All copies must match, or the
            ' menu status and the edit mode will disagree.
            If idx = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then
                status_string = "Active"
            End If
            period_string = "Period " & idx & " in the " & per_string & " (" & status_string & ")"
            item = Mnu_Change_Period.DropDownItems.Add(period_string)
            AddHandler item.Click, AddressOf Mnu_Change_Period_Click
        Next idx

        ' Zero tells Change_Period there is no prior period, so the first display skips
        ' validation.
        m_old_dec_per = 0
        Change_Period(g_dec_per)

        'SUNDRY PROPERTY SETTINGS
        '------------------------
        Dgv_Results.Columns("tdi_initialvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("tdi_incinvest").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("tdi_redinvest").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("tdi_reqvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
    ''' <summary>
    ''' Rows are normalised before validation so the checks and the saved data use adjusted amounts.
    ''' In review mode validation is skipped and the form always closes.
    ''' </summary>
    Private Sub EiFrmTemDecFin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Needs to handle all exit requests..
        'VALIDATE TEXT DATA 
        '-------------------
        Validate_Investment_Changes()
        Validate_Data()
        If Not m_data_ok Then
            e.Cancel = True
            Exit Sub
        End If

        ' HOUSE KEEPING
        '--------------
        g_dec_per = 0
        EiFrmTemMnu.Mnu_Making_Decisions.Enabled = True

        'UPDATE DATABASE 
        '----------------
        'Got this far so update databases if necessary.
        Try
            Bindingsource_Tdg.EndEdit()
            Bindingsource_Tdi.EndEdit()

            ' The command builders generate insert, update and delete from each select. General
            ' rows are written before investment rows, following the foreign-key link between the
            ' two tables.
            m_myBuilder_tdg = New OleDbCommandBuilder(m_dataAdapter_tdg)
            m_dataAdapter_tdg.Update(m_dataset_db.Tables("teams_decisions_general"))

            m_myBuilder_tdi = New OleDbCommandBuilder(m_dataAdapter_tdi)
            m_dataAdapter_tdi.Update(m_dataset_db, "teams_decisions_investments")

        Catch ex As Exception
            ' If the update fails, only this message is shown and the close goes ahead.
            MsgBox("failed to update database in EiFrmTemDecFin/EiFrmTemDecFin_FormClosing due to :-" & _
                g_crlf_twice & ex.Message)
        End Try
    End Sub
    Private Sub Mnu_Change_Period_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Change_Period.Click

        Dim item As ToolStripDropDownItem
        Dim a_pos As Integer
        Dim b_pos As Integer
        Dim new_period As Integer

        item = sender
        ' The parent menu item's own click also comes here and must be ignored.
        If item.Name = "Mnu_Change_Period" Then
            ' Do nothing
        Else
            a_pos = InStr(item.Text, "Period ")
            b_pos = InStr(item.Text, " in the") - 1
            ' This parses the period number from text built in the load loop. For "Period 12 in
            ' the ...", a_pos = 1 and b_pos = 9, so Mid starts at 8 with length 9-1-6 = 2, giving
            ' "12". Changing that menu wording breaks this.
            new_period = Mid(item.Text, a_pos + 7, b_pos - a_pos - 6)
            Change_Period(new_period)
        End If
    End Sub
    Private Sub Mnu_Key_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles Mnu_Key_Information_Ip.Click, Mnu_Key_Information_Sph.Click
        Dim item As ToolStripDropDownItem = sender
        Select Case item.Name
            Case "Mnu_Key_Information_Ip"
                g_mode_string(1, 1) = "FIN"
                EiFrmTemIiPar.Close()
                EiFrmTemIiPar = Nothing
                EiFrmTemIiPar.Show()
            Case "Mnu_Key_Information_Sph"
                g_mode_string(1, 1) = "SHAREHOLDERS"
                EiFrmTemAnaFinPerf.Close()
                EiFrmTemAnaFinPerf = Nothing
                EiFrmTemAnaFinPerf.Show()
        End Select
    End Sub
    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Help.Click
        Dim myBrowser As String

        myBrowser = "http://www.simulation-site.example/ei_learningzone_makingdecisions_finance.aspx"
        Try
            System.Diagnostics.Process.Start(myBrowser)
        Catch ex As System.Exception
            MsgBox("Could not start the default browser")
        End Try
    End Sub
    Private Sub Change_Period(ByVal p1 As Integer)
        Dim status_string As String
        Dim period_string As String
        Dim new_period_OK As Boolean = False

        '1. Check that data is valid for existing period, if there is one.
        '-----------------------------------------------------------------

        Select Case m_old_dec_per
            Case 0
                'didn't exist do allow change
                new_period_OK = True
            ' Choosing the period already shown leaves new_period_OK false, so nothing is
            ' redisplayed.
            Case p1
                'No change do nothing
            Case Else
                'Need to check that any existing screen data is ok before allowing
                'movement of period. If in current period but not active then ignore.

                ' make sure that an edit in a data grid is registered
                txttdg_divpaid.Select()
                txttdg_inccapbse.Select()
                txttdg_redcapbse.Select()
                ' Commits pending edits to the data rows so Validate_Data sees what is on screen.
                Bindingsource_Tdg.EndEdit()
                Bindingsource_Tdi.EndEdit()
                Validate_Data()
                If m_data_ok Then
                    new_period_OK = True
                End If
        End Select

        '2. Do the period change. If validation of data failed (m_data_ok = false) then stays in same view.
        '--------------------------------------------------------------------------------------------------
        If new_period_OK Then

            g_dec_per = p1
            m_dec_mode_edit = False
            If g_dec_per = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then
                m_dec_mode_edit = True
            End If

            Display_Data()

            period_string = ""
            Text_To_Int_Conversion(period_string, g_dec_per, 1, "PERIOD_STATUS_LONG")
            status_string = "REVIEWING"

            'This can only be done if at cpc and team has not yet confirmed decisions for current period
            'therefore we can use g_tem_eycomp 
            If g_dec_per = TeamCpc And Not (g_compstat = 2 And g_tem_eycomp) Then
                status_string = "MAKING"
            End If
            Me.Text = status_string & " Financial decisions for period " & g_dec_per & _
                " in the " & period_string
            m_old_dec_per = g_dec_per
        End If
    End Sub
    Private Sub Display_Data()

        Dim data_row As DataRow
        'assumes m_row of whatever table is in scope is already set.
        'Where this is a datatable, in the case of "db" tables, get the row 
        'or a set of rows for table
        'Where this is an individual table row or a set of rows from 1 table get these

        ' BEGIN CODE
        '------------
        LB_Options.Visible = False      ' Close any popup menus showing

        'luckily unlike forms we can set the row up quickly
        Dim filter_string As String
        '====================================================

        filter_string = "tdg_per = " & g_dec_per
        ' Expects exactly one general row per period for this team. With none, indexing the empty
        ' array throws.
        Dim drarray_tdg() As DataRow = m_dataset_db.Tables("teams_decisions_general").Select(filter_string)
        'there will only be 1!
        m_row_tdg = drarray_tdg(0)
        Bindingsource_Tdg.Filter = filter_string
        '====================================================
        filter_string = "tdi_per = " & g_dec_per
        Bindingsource_Tdi.Filter = filter_string

        ' Setup_Options reads a grid row at Position, so it is skipped when the period has no
        ' investments.
        If Not Bindingsource_Tdi.Count = 0 Then
            Setup_Options(Bindingsource_Tdi.Position)
        End If

        lbl_currentoverdraftlimit.Text = "(The current overdraft limit for the cash account is " _
            & Format(m_row_tdg("tdg_overdraftlimit"), "###,##0") & ")"

        lbl_exceededoverdraftlimit.Text() = "Cash account exceeded overdraft limit of " _
            & Format(m_row_tdg("tdg_overdraftlimit"), "###,##0")
        Dim temp_val As Single
        'CAPITAL INCREASE L/O
        temp_val = m_row_tdg("tdg_maxinccapbse") / 100 * m_row_tdg("tdg_initcapbseval")
        ' The increase limit is tdg_maxinccapbse percent of the initial capital base. For example,
        ' 20 and 500,000 give 100,000.
        m_cbil = Math.Round(temp_val, 0)
        lbl_inccapbselimit.Text = "(limited to " & Format(m_cbil, "###,##0") & ")"
        'CAPITAL REDUCTION L/O OR 0 IS MINIMUM
        temp_val = m_row_tdg("tdg_capbseliq") / 100 * m_row_tdg("tdg_initcapbseval")
        ' The reduction limit uses tdg_capbseliq the same way. For example, 10 and 500,000 give
        ' 50,000.
        m_cbrl = Math.Round(temp_val, 0)
        lbl_redcapbselimit.Text = "(limited to " & Format(m_cbrl, "###,##0") & ")"

        'Calculate variables and display elements for whole screen.
        Screen_Calculations()

        ' In review mode the whole decisions panel is disabled, so nothing on it can be edited.
        If Not m_dec_mode_edit Then
            Mnu_Key_Information.Visible = False
            Mnu_Help.Visible = False

            LB_Options.Visible = False      ' Close any popup menus showing

            Pan_Decisions.Enabled = False
        Else
            If m_dec_mode_edit = True Then
                Mnu_Key_Information.Visible = True
                Mnu_Help.Visible = True
                Pan_Decisions.Enabled = True
            End If
        End If

    End Sub
    Private Sub Validate_Data()
        Dim err_str As String = ""
        Dim valid As Boolean        'validate results for each entry
        Dim idx As Integer

        'INITIALISATION
        '==============
        m_data_ok = True            'set to false from any validation error

        ' VALIDATION
        '===========
        If Not m_dec_mode_edit Then
            ' don't do anu Validation if in reviewing or completed mode
            Exit Sub
        End If

        'FINANCIAL DECISIONS STRING
        '---------------------------
        'user date entered must be integer and with max equity
        If Val(txttdg_divpaid.Text) >= 1 And Val(txttdg_divpaid.Text) <= 99 Then
            ' Only a warning. Values from 1 to 99 look like a percentage, but m_data_ok stays
            ' true.
            err_str = err_str & "You may have entered dividend as a %, when it should be a value." & g_crlf_twice
        End If
        'INVESTMENT MAX NUMBER
        '---------------------
        'INVESTMENTS WITH NO DATA ENTERED
        '--------------------------------
        'Actually this drifts into being in "data entry/warning " area Should be deleted not picked up here
        Dim filter_string As String = "tdi_per = " & g_dec_per & " and tdi_reqvalue <> 0"
        Dim drarray_tdi() As DataRow = m_dataset_db.Tables("teams_decisions_investments").Select(filter_string)

        ' Only investments with a nonzero required value count toward the maximum, so removed ones
        ' don't.
        If drarray_tdi.Count > m_row_tdg("tdg_maxnuminvest") Then
            filter_string = "You cannot have more than " & m_row_tdg("tdg_maxnuminvest") & " investments at any one time."
            MessageBox.Show(filter_string, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exceeding the maximum stops validation, so later warnings aren't shown.
            m_data_ok = False       ' don't know if this is necessary
            Exit Sub
        End If
        Dim count As Integer = 0
        Dim investment_list As String = ""
        Dim data_row As DataRow

        ' New rows (initial 0) with nothing invested produce only a warning and are still saved.
        filter_string = "tdi_per = " & g_dec_per & " and tdi_initialvalue = 0 and tdi_reqvalue = 0"
        drarray_tdi = m_dataset_db.Tables("teams_decisions_investments").Select(filter_string)

        For Each data_row In drarray_tdi
            investment_list = investment_list & data_row("tdi_name") & g_crlf_single
            count = count + 1
        Next data_row
        If Not count = 0 Then
            err_str = err_str & "You have the following new investments, but " & _
                    "have not indicated how much you wish to invest :-" & _
                    g_crlf_single & investment_list & g_crlf_single & _
                    "The investment(s) will be ignored unless you add an investment amount." & g_crlf_twice
        End If

        Screen_Calculations()       ' Recalculate and reset all the totals and such on screen.

        'CASH ACCOUNT RELATED
        '--------------------------------------------------------------------------------------
        If m_cbad < -1 * m_row_tdg("tdg_overdraftlimit") Then
            'Exceeded overdraft limit, see warning and if we have tdi_overdraftlimit any related values
            valid = False
            ' Going past the overdraft limit is still accepted when every measure has been taken:
            ' no dividend, no capital increase, the capital base cut by the full limit m_cbrl, and
            ' investments after decisions at zero.
            If Val(txttdg_divpaid.Text) = 0 And _
                Val(txttdg_inccapbse.Text) = 0 And _
                Val(txttdg_redcapbse.Text) = m_cbrl And _
                m_ivad = 0 Then
                valid = True
            End If
            ' This is a hard stop. err_str is overwritten, so any earlier warnings are dropped and
            ' only the overdraft message is shown.
            If Not valid Then
                ' Put in error string and stop validation immediately, after resetting back to original capital base.
                err_str = "The overdraft limit on the cash account cannot exceed " _
                & Format(m_row_tdg("tdg_overdraftlimit"), "###,###") & "." & g_crlf_twice & _
                "You need to take all possible measures to reduce the overdraft to below the limit. These measures may include :- " _
                & g_crlf_single & "> Reducing dividend payments" & g_crlf_single & _
                "> Reducing the size of the capital base" & g_crlf_single & "> Reducing investments"

                MessageBox.Show(err_str, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Error)
                m_data_ok = False
                Exit Sub
            End If
        End If

        'EXIT VALIDATION
        '=========================================================
        If Not err_str = "" Then
            'Display all errors as warnings that decision generation may not be a good idea
            ' Errors will be displayed and back off to the screen.
            MessageBox.Show(err_str, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub Screen_Calculations()

        ' Extract totals of investments & capital base first
        Dim tdi_incinvest As Single
        Dim tdi_redinvest As Single
        Dim row As DataGridViewRow
        Dim var_single As Single
        Dim var_percent As Single

        'BEGIN CODING
        'If there aren't any values then don't do the calcs
        If m_row_tdg Is Nothing Then Exit Sub
        ' Recalculate what they may have changed
        ' Recalculate all relevant varsand screen values


        'BEFORE
        '======
        '==============================
        lbltdg_initcashaccbal.Text = Format((m_row_tdg("tdg_initcashaccbal")), "###,###,##0")
        lbltdg_initcapbseval.Text = Format((m_row_tdg("tdg_initcapbseval")), "###,###,##0")
        lbltdg_initinvest.Text = Format((m_row_tdg("tdg_initinvest")), "###,###,##0")
        lbltdg_initcompvalue.Text = Format((m_row_tdg("tdg_initcompvalue")), "###,###,##0")

        'AFTER
        '======
        '==============================
        var_single = Val(txttdg_divpaid.Text)
        ' For example, a dividend of 50,000 on equity of 1,000,000 shows 5.0%.
        var_percent = Math.Round(var_single / m_row_tdg("tdg_initequity") * 100, 1)
        lbl_divperequity.Text = "(" & var_percent & _
                                "% of Equity of " & Format(m_row_tdg("tdg_initequity"), "###,###") & ")"
        ' Capital base
        '=============
        var_single = m_row_tdg("tdg_initcapbseval") + Val(txttdg_inccapbse.Text) - _
                     Val(txttdg_redcapbse.Text)

        lbl_finalcapbseval.Text = Format(var_single, "###,###,##0")
        ' Investments
        '============
        For Each row In Dgv_Results.Rows
            ' The grid is filtered to the current period, so these totals cover that period only.
            tdi_incinvest = tdi_incinvest + row.Cells("tdi_incinvest").Value
            tdi_redinvest = tdi_redinvest + row.Cells("tdi_redinvest").Value
        Next row
        m_ivad = m_row_tdg("tdg_initinvest") + tdi_incinvest - tdi_redinvest
        lbl_finalinvest.Text = Format(m_ivad, "###,###,##0")

        ' Cash and companu value
        '=======================
        m_cbad = m_row_tdg("tdg_initcashaccbal") - Val(txttdg_divpaid.Text) - _
                    Val(txttdg_inccapbse.Text) + Val(txttdg_redcapbse.Text) - _
                    tdi_incinvest + tdi_redinvest

        ' Cash after = initial cash - dividend - capital increase + capital reduction - investment
        ' increases + investment reductions. For example, 100,000 - 20,000 - 50,000 + 0 - 30,000 +
        ' 0 = 0.
        lbl_finalcashaccbal.Text = Format(m_cbad, "###,###,##0")
        'overdraft limit diplayed only if in edit mode
        lbl_currentoverdraftlimit.Visible = False
        Pan_Olw.Visible = False
        ' The warning and the current limit label are mutually exclusive and appear only in edit
        ' mode.
        If m_dec_mode_edit Then
            If m_cbad < -1 * m_row_tdg("tdg_overdraftlimit") Then
                Pan_Olw.Visible = True
            Else
                lbl_currentoverdraftlimit.Visible = True
            End If
        End If
        ' Company value after = capital base after + investments after + cash after.
        lbl_finalcompvalue.Text = Format(var_single + m_ivad + m_cbad, "###,###,##0")
    End Sub
    Private Sub txttdg_divpaid_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txttdg_divpaid.Validating
        If Val(txttdg_divpaid.Text) < 0 Then
            txttdg_divpaid.Text = "0"
        Else
            ' Midpoints round to even here too, so 2.5 is stored as 2.
            txttdg_divpaid.Text = Math.Round(Val(txttdg_divpaid.Text), 0)
        End If
        Screen_Calculations()
    End Sub
    Private Sub txttdg_capital_base_validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles txttdg_redcapbse.Validating, txttdg_inccapbse.Validating

        Dim message_str As String
        Dim net_effect As Single
        Dim net_eff_round As Single

        'Checks and rounds if necessary, will then check that nither control is <0 6
        If Val(txttdg_inccapbse.Text) < 0 Then
            txttdg_inccapbse.Text = "0"
        Else
            txttdg_inccapbse.Text = Math.Round(Val(txttdg_inccapbse.Text), 0)
        End If
        If Val(txttdg_redcapbse.Text) < 0 Then
            txttdg_redcapbse.Text = "0"
        Else
            txttdg_redcapbse.Text = Math.Round(Val(txttdg_redcapbse.Text), 0)
        End If

        'If both increase and reduce then as long as they are not equal use the net effect only
        '=====================================================================================

        If Not Val(txttdg_inccapbse.Text) = 0 And Not Val(txttdg_redcapbse.Text) = 0 Then
            ' Both fields nonzero are collapsed to their net. For example, increase 30,000 and
            ' reduce 10,000 becomes increase 20,000 and reduce 0. When the two are equal, both
            ' values are left as entered and the message is still shown.
            net_effect = Val(txttdg_inccapbse.Text) - Val(txttdg_redcapbse.Text)
            net_eff_round = net_effect
            If net_eff_round < 0 Then
                txttdg_inccapbse.Text = "0"
                txttdg_redcapbse.Text = Math.Abs(net_effect)
            ElseIf net_eff_round > 0 Then
                txttdg_inccapbse.Text = Math.Abs(net_effect)
                txttdg_redcapbse.Text = "0"
            End If
            message_str = "There is no need to increase and reduce the capital " & _
                "base. Only the net effect has been used."

            MessageBox.Show(message_str, "Validating Decisions")
        End If


        'must not be above limits, otherwise set back to original value
        'reused to ensure that not over limit.......................................
        '==============================
        'INCREASE
        If Val(txttdg_inccapbse.Text) > m_cbil Then
            message_str = "You cannot increase the capital base by more than " & _
                  Format(m_cbil, "###,###") & " this period."
            MessageBox.Show(message_str, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txttdg_inccapbse.Text = m_cbil
        End If

        'REDUCE
        If Val(txttdg_redcapbse.Text) > m_cbrl Then
            message_str = "You cannot reduce the capital base by more than " & _
                  Format(m_cbrl, "###,###") & " this period."
            MessageBox.Show(message_str, "Validating Decisions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txttdg_redcapbse.Text = m_cbrl
        End If
        Screen_Calculations()
    End Sub
    Private Sub Dgv_Results_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) _
        Handles Dgv_Results.CellValidating
        Dim col_data As Single
        Dim err_ind As Boolean = False
        ' Indexes 3 and 4 are tdi_incinvest and tdi_redinvest, in the designer's column order.
        ' Reordering the columns changes which cells this checks.
        If e.ColumnIndex = 3 Or e.ColumnIndex = 4 Then
            ' Validation error is at data input stage so validate at this level and don't cross validate.
            If e.FormattedValue.ToString() = String.Empty Then
                err_ind = True
            End If
            col_data = Val(e.FormattedValue.ToString())
            If col_data < 0.0 Or Not col_data = Math.Round(col_data, 0) Then
                err_ind = True
            End If
            If err_ind Then
                e.Cancel = True
                MessageBox.Show("You must enter an integer value >= 0", _
                                "Invalid Value!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub
    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
            Handles Dgv_Results.RowEnter
        Setup_Options(e.RowIndex)
    End Sub
    Private Sub Setup_Options(ByVal p1 As Integer)
        Dim filter_string As String

        'BEGIN CODE
        '------------
        m_inv_num = Dgv_Results.Item("inv_num", p1).Value
        ' An inv_num of 0 shows no options popup.
        If m_inv_num = 0 Then
            'adding new/adding for first time
            Exit Sub
        End If

        filter_string = Dgv_Results.Item("tdi_name", p1).Value
        LB_Options.Visible = True                   'Open popup menu
        LB_Options.Items.Clear()
        LB_Options.Items.Add("Display details for " & filter_string)
        ' "Remove" is offered unless the investment has an initial value and has already been
        ' reduced to a required value of zero.
        If Not (Dgv_Results.Item("tdi_initialvalue", p1).Value <> 0 And _
                Dgv_Results.Item("tdi_reqvalue", p1).Value = 0) Then
            LB_Options.Items.Add("Remove " & filter_string)
        End If
    End Sub

    Private Sub Btn_Add_Investment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add_Investment.Click
        Dim num_added As Integer
        Dim data_row As DataRow
        Dim add_data_row As DataRow

        'BEGIN CALCULATIONS
        '==================
        'number dimstfor inv_num not being added

        g_list.Clear()

        ' Create a sort list here of all the investments in the datagrid that has been displayed.
        Dim num_added_string As String
        ' g_list receives the inv_num of every row now shown, which covers the current period
        ' only.
        For Each row_a As DataGridViewRow In Dgv_Results.Rows
            num_added_string = row_a.Cells("inv_num").Value
            g_list.Add(num_added_string)
        Next

        'this g_list variable is checked and defined by EiFrmTemSelInv
        EiFrmTemSelInv.Close()
        ' Setting the default form instance to Nothing makes the next reference create a new
        ' instance, so the dialog always opens fresh.
        EiFrmTemSelInv = Nothing
        EiFrmTemSelInv.ShowDialog()

        ' A g_inv_num of 0 is treated as no selection.
        If Not g_inv_num = 0 Then
            'insert a data row from the investment table, we don't bother much with investments table.
            Dim filter_string As String = "inv_num = " & g_inv_num
            Dim drsta_i As DataRow() = m_dataset_db.Tables("investments").Select(filter_string)
            data_row = drsta_i(0)
            add_data_row = m_dataset_db.Tables("teams_decisions_investments").NewRow
            Initialise_Data_Row("teams_decisions_investments", add_data_row)
            ' tem_num and tdi_per are set so the new row matches the load query and the current
            ' period filter, and so it shows in the grid at once.
            add_data_row("tem_num") = g_tem_num
            add_data_row("tdi_per") = g_dec_per
            add_data_row("inv_num") = g_inv_num
            add_data_row("tdi_name") = data_row("inv_name")
            add_data_row("tdi_desc") = data_row("inv_desc")
            m_dataset_db.Tables("teams_decisions_investments").Rows.Add(add_data_row)
        End If

    End Sub
    Private Sub LB_Options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Options.Click
        Dim data_row As DataRow
        Dim row_key_col_1 As String
        Dim row_key_col As String
        Dim row_array() As DataRow

        If LB_Options.SelectedIndex < 0 Then Exit Sub
        row_key_col_1 = LB_Options.Items(LB_Options.SelectedIndex).ToString
        'should probably make in to constants here, but cass makes it difficult as multiple listboxes
        Select Case row_key_col_1.Substring(0, 3)
            Case "Dis"
                'display popup menu for user and process, first display the popups
                g_inv_num = m_inv_num
                EiFrmTemDspIndInv.Close()
                EiFrmTemDspIndInv = Nothing
                EiFrmTemDspIndInv.Show()
            Case "Rem"
                row_key_col = "Are you sure you want to delete investment '" & Dgv_Results.Item("tdi_name", _
                            Bindingsource_Tdi.Position).Value
                ' New investments (initial 0) are deleted after confirmation. Existing ones keep
                ' their row and are reduced by their full initial value, so the sale is saved.
                If Dgv_Results.Item("tdi_initialvalue", Bindingsource_Tdi.Position).Value = 0 Then
                    'only display message if the number already >0 checkbox.
                    row_key_col = "Are you sure you want to delete investment '" & Dgv_Results.Item("tdi_name", _
                            Bindingsource_Tdi.Position).Value
                    If MsgBox(row_key_col, MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, _
                            "Confirmation") = MsgBoxResult.Yes Then
                        row_key_col = "tdi_per = " & g_dec_per & " and inv_num = " & m_inv_num
                        row_array = m_dataset_db.Tables("teams_decisions_investments").Select(row_key_col)
                        For Each data_row In row_array
                            data_row.Delete()
                        Next data_row
                    End If
                Else
                    'Reduces the investment by its initial value, so no need to delete a row automatically
                    Dgv_Results.Item("tdi_incinvest", Bindingsource_Tdi.Position).Value = 0
                    Dgv_Results.Item("tdi_redinvest", Bindingsource_Tdi.Position).Value = Dgv_Results.Item("tdi_initialvalue", Bindingsource_Tdi.Position).Value
                    Dgv_Results.Item("tdi_reqvalue", Bindingsource_Tdi.Position).Value = 0
                End If
                'This will validate removed rows and increased and reduced values
                Display_Data()
        End Select
    End Sub

    ''' <summary>
    ''' Every change of current row re-normalises all of the period's investment rows and refreshes
    ''' the totals.
    ''' </summary>
    Private Sub Bindingsource_Tdi_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bindingsource_Tdi.CurrentChanged
        'When current row in the binded table changes
        Validate_Investment_Changes()
    End Sub

    Private Sub Validate_Investment_Changes()

        'This will validate removed rows and increased and reduced values
        Dim inc As Single       'Part of processing now - not error
        Dim red As Single
        Dim res As Single
        Dim req_val As Single
        Dim count_inv As Integer
        Dim err_str As String

        'INITIALISATION
        '--------------
        If m_row_tdg Is Nothing Then Exit Sub
        Dim filter_string As String = "tdi_per = " & g_dec_per
        Dim drsta_i As DataRow() = m_dataset_db.Tables("teams_decisions_investments").Select(filter_string)
        For Each data_row As DataRow In drsta_i
            'Should really send back to investments original position
            ' restrict increases and reduct to integers
            inc = Math.Round(data_row("tdi_incinvest"), 0)
            ' Math.Round rounds midpoints to even, so 2.5 becomes 2. Negatives are clamped to 0
            ' after rounding.
            If inc < 0 Then inc = 0
            data_row("tdi_incinvest") = inc
            red = Math.Round(data_row("tdi_redinvest"), 0)
            If red < 0 Then red = 0
            data_row("tdi_redinvest") = red

            'continue to validate increases or reductions if they are different from zero only
            inc = data_row("tdi_incinvest")
            red = data_row("tdi_redinvest")
            ' When both increase and reduce are entered, only the net survives, on one side. Equal
            ' values clear both.
            If Not inc = 0 Or Not red = 0 Then
                res = inc - red

                If res < 0 Then

                    ' A reduction can't take the investment below zero. For example, initial
                    ' 40,000 with reduce 50,000 becomes reduce 40,000, so the required value is 0.
                    If data_row("tdi_initialvalue") - Math.Abs(res) < 0 Then

                        res = data_row("tdi_initialvalue")
                        err_str = "The reduction in investment for " & data_row("tdi_name") & _
                            " cannot be greater than the initial amount invested of " & _
                            Format(data_row("tdi_initialvalue"), "###,##0") & "." & g_crlf_twice & _
                            "The reduction has been adjusted to the maximum allowed."
                        MessageBox.Show(err_str, "Validating Decisions")

                    End If
                    data_row("tdi_incinvest") = 0
                    data_row("tdi_redinvest") = Math.Abs(res)

                ElseIf res = 0 Then
                    data_row("tdi_incinvest") = 0
                    data_row("tdi_redinvest") = 0
                ElseIf res > 0 Then

                    ' The cap applies to each investment separately, not to the total of all
                    ' increases.
                    If res > m_row_tdg("tdg_maxincinvest") Then

                        res = m_row_tdg("tdg_maxincinvest")
                        err_str = "The increase in investment for " & data_row("tdi_name") & _
                            " exceeded the maximum increase allowed this period of " & _
                            Format(m_row_tdg("tdg_maxincinvest"), "###,##0") & _
                            ", as defined in the Industry information/Industry parameters." & _
                            g_crlf_twice & "The increase has been adjusted to the maximum allowed."
                        MessageBox.Show(err_str, "Validating Decisions")

                    End If
                    data_row("tdi_incinvest") = res
                    data_row("tdi_redinvest") = 0

                End If
            End If


            'need to reset requested value
            req_val = data_row("tdi_initialvalue") + data_row("tdi_incinvest") - data_row("tdi_redinvest")
            ' Required value is initial + increase - reduce. For example, 40,000 + 10,000 - 0 =
            ' 50,000. The reduction cap keeps it from going negative.
            data_row("tdi_reqvalue") = req_val

        Next data_row

        'Differences apply here so check.
        Screen_Calculations()       ' Recalculate and reset all the totals and such on screen.

    End Sub
End Class
