' Lets the team pick an investment. On load it fills a dataset with investment history from before
' the team's current period and with the team's own investments, builds an availability list, and
' binds that list under the status filter from the combo. Entering a results row, or changing the
' filter, calls Setup_Options. It shows that investment's profile and its per-period history with
' the team's amounts merged in, plus a "Select" entry only when the status is AV. Clicking that
' entry stores the investment number in g_inv_num and closes the form; g_inv_num is zeroed on
' load, so closing without that click leaves it 0.
Imports System.Data.OleDb

Public Class EiFrmTemSelInv
    ''' <summary>
    ''' Holds the investment_history and teams_investments tables; Setup_Options reads both and
    ''' rewrites the amount columns of investment_history for display.
    ''' </summary>
    Private m_dataset_db As New DataSet
    Private m_analysis_data As New DataSet
    Private m_dataAdapter_invh As OleDbDataAdapter
    Private m_dataAdapter_ti As OleDbDataAdapter
    Private m_setup_filters As Boolean
    ''' <summary>
    ''' Number of the investment last shown by Setup_Options; LB_Options_Click copies it into
    ''' g_inv_num.
    ''' </summary>
    Private m_inv_num As Integer

    Private Sub EiFrmTemSelInv_Load(ByVal sender As Object, _
                            ByVal e As System.EventArgs) _
                            Handles Me.Load

        Rebind_Grids_On_New_List(Me)
        ' //////////////////////////////////////////////////////////////////////////
        ' This form populates those profiles available to the team
        '
        ' 20090821 Include new requirements column to the TI table
        ' //////////////////////////////////////////////////////////////////////////

        g_inv_num = 0

        ' //
        ' // Fill in the data repositories
        ' //
        Dim CStr_sql As String
        Try
            ' Only periods before TeamCpc are loaded, e.g. with TeamCpc 4 only periods 1 to 3;
            ' OleDb binds each ? by position, so the parameter name is only a label.
            CStr_sql = "select * from investment_history where invh_per < ?"

            Me.m_dataAdapter_invh = New OleDbDataAdapter(CStr_sql, Connection)
            Me.m_dataAdapter_invh.SelectCommand.Parameters.AddWithValue("invh_per", TeamCpc)
            Me.m_dataAdapter_invh.Fill(m_dataset_db, "investment_history")

            CStr_sql = "select * from teams_investments where tem_num = ?"

            Me.m_dataAdapter_ti = New OleDbDataAdapter(CStr_sql, Connection)
            Me.m_dataAdapter_ti.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            Me.m_dataAdapter_ti.Fill(m_dataset_db, "teams_investments")

        Catch ex As Exception
            ' On any failure the message is shown and the form closes before the availability
            ' step, so g_inv_num stays 0.
            CStr_sql = "Failed filling of the datastore in " & _
                        "EiFrmTemSelInv/EiFrmTemSelInv_Load due to :-" & g_crlf_twice & _
                        ex.Message
            MsgBox(CStr_sql)                                    ' AUDIT=1
            Me.Close()
            Return
        End Try

        ' //
        ' // Determine availability
        ' //
        Call Determine_Investment_Availability(Me.m_analysis_data, g_tem_num, _
                    TeamCpc, g_list)

        ' The flag stops Cmb_Filter_SelectedIndexChanged from running Display_Data before the grid is
        ' bound. Display_Data is called once below instead.
        m_setup_filters = True
        Me.Cmb_Filter_Status.SelectedIndex = 0
        m_setup_filters = False

        ' The availability data must hold a "selinv" table for this binding; its rows are listed
        ' alphabetically by inv_name.
        Me.Bindingsource_Ad.DataSource = m_analysis_data
        Me.Bindingsource_Ad.DataMember = "selinv"
        Me.Bindingsource_Ad.Sort = "inv_name"

        ' Applies the combo's first entry as the filter and shows details for the current row.
        Call Display_Data()

        Me.DGV_Pr.Columns("invh_per").HeaderCell.Style.Alignment = _
                DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Pr.Columns("invh_return").HeaderCell.Style.Alignment = _
                DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Pr.Columns("invh_amtinvested").HeaderCell.Style.Alignment = _
                DataGridViewContentAlignment.MiddleRight
        Me.DGV_Pr.Columns("invh_retvalue").HeaderCell.Style.Alignment = _
                DataGridViewContentAlignment.MiddleRight

        Return
    End Sub

    Private Sub Display_Data()
        ' //////////////////////////////////////////////////////////////////////////
        ' Display the data currently available to the team with parameters.
        '
        ' 20101030 Corrected Profiled/Unprofiled as it should have been
        '          Available/Unavailable
        ' 20120401 Only show opportunities here, analysis is in another form
        ' //////////////////////////////////////////////////////////////////////////

        Me.Pan_Details.Visible = False

        ' Left as Nothing for "[ALL]", so assigning it below clears any earlier filter and every
        ' row shows.
        Dim CStr_filter As String

        ' // Text Property holds the current text (think text box)
        Dim CStr_display As String = Me.Cmb_Filter_Status.Text

        ' Any text other than the two named entries takes the Else branch and keeps the rows whose
        ' status is not AV.
        Select Case CStr_display
            Case "[ALL]"
                Exit Select
            Case "Available"
                CStr_filter = "inv_status_id = 'AV'"
            Case Else
                CStr_filter = "inv_status_id <> 'AV'"
        End Select

        Me.Bindingsource_Ad.Filter = CStr_filter
        ' With no rows left after filtering there is nothing to read, so the details hidden above
        ' stay hidden.
        If Me.Bindingsource_Ad.Count <> 0 Then
            ' The binding source's current position is used as the grid row index.
            Call Setup_Options(Me.Bindingsource_Ad.Position)
        End If

        Return
    End Sub

    Private Sub Cmb_Filter_SelectedIndexChanged(ByVal sender As Object,
                            ByVal e As System.EventArgs) _
                            Handles Cmb_Filter_Status.SelectedIndexChanged
        If m_setup_filters = False Then
            Call Display_Data()
        End If
    End Sub

    Private Sub Dgv_Results_RowEnter(ByVal sender As Object,
                                ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                Handles Dgv_Results.RowEnter

        ' Runs each time the current grid row changes, so the panels follow the user's selection.
        Call Setup_Options(e.RowIndex)

    End Sub

    Private Sub Setup_Options(ByVal p1 As Integer)

        ' //////////////////////////////////////////////////////////////////////////
        ' If the row [in the datagridview] selected is "available", then give
        ' the user the option to select this investment.
        ' //////////////////////////////////////////////////////////////////////////

        Me.m_inv_num = Me.Dgv_Results.Item("inv_num", p1).Value
        ' Comparing an Integer with Nothing tests for 0, so a row with inv_num 0 returns before
        ' any panel or option changes.
        If m_inv_num = Nothing Then
            Exit Sub
        End If

        Dim Cstr_inv_desc As String = Me.Dgv_Results.Item("inv_name", p1).Value

        Me.LB_Options.Visible = True
        Me.Pan_Details.Visible = True

        With LB_Options
            .Items.Clear()
            ' Only status AV gets an entry; otherwise the list is emptied and hidden below, so a
            ' previously shown investment can't be chosen.
            If Me.Dgv_Results.Item("inv_status_id", p1).Value = "AV" Then
                .Items.Add("Select " & Cstr_inv_desc)
            End If
        End With

        If LB_Options.Items.Count = 0 Then
            Me.LB_Options.Visible = False
        End If

        ' //////////////////////////////////////////////////
        ' Redo the Profile and the Progress Details of the 
        '   chosen Investment
        ' //////////////////////////////////////////////////
        Me.lblinv_profile.Text = Me.Dgv_Results.Item("inv_profile", p1).Value

        Dim Cstr_find As String
        Cstr_find = "inv_num = " & m_inv_num
        ' Each history row of this investment gets the team's amounts for the same period: e.g.
        ' period 3 with a team row of ti_reqvalue 500 and ti_retvalue 550 shows 500 and 550, while
        ' a period with no match or with a zero ti_reqvalue shows 0 and 0.
        Dim invhrow() As DataRow = Me.m_dataset_db.Tables("investment_history").Select(Cstr_find)
        Dim invh As DataRow
        Dim ti As DataRow
        For Each invh In invhrow

            ' Zeroed first so that periods without a matching team row show 0 rather than the
            ' values the query loaded.
            invh("invh_amtinvested") = 0
            invh("invh_retvalue") = 0

            Cstr_find = "inv_num = " & m_inv_num & " and " & _
                        "ti_per = " & invh("invh_per") & " and " & _
                        "ti_reqvalue <> 0"
            Dim tirow() As DataRow = Me.m_dataset_db.Tables("teams_investments").Select(Cstr_find)
            ' If several rows match, only the first is used.
            If tirow.Count > 0 Then
                ti = tirow(0)

                invh("invh_amtinvested") = ti("ti_reqvalue")
                invh("invh_retvalue") = ti("ti_retvalue")
            End If

        Next

        Cstr_find = "inv_num = " & Me.m_inv_num
        ' Rebinding on each call narrows the history grid to the chosen investment, ordered by
        ' period.
        Me.BindingSource_Invh.DataSource = Me.m_dataset_db
        Me.BindingSource_Invh.DataMember = "investment_history"
        Me.BindingSource_Invh.Filter = Cstr_find
        Me.BindingSource_Invh.Sort = "invh_per"
        Me.DGV_Pr.ClearSelection()

        Return
    End Sub

    Private Sub LB_Options_Click(ByVal sender As Object,
                            ByVal e As System.EventArgs) _
                            Handles LB_Options.Click

        If LB_Options.SelectedIndex < 0 Then
            Return
        End If
        Dim lb_text As String = LB_Options.Items(LB_Options.SelectedIndex).ToString
        ' Items are always built as "Select " plus the name, so the first six characters identify
        ' the action.
        Select Case lb_text.Substring(0, 6)
            Case "Select"
                g_inv_num = Me.m_inv_num
        End Select

        ' The form closes after any item click, whether or not the text matched.
        Me.Close()

        Return
    End Sub
End Class
