' Loads the countries and clients marked as in use into one shared DataSet and fills the country
' combo. It then binds the clients table to the grid through Bindingsource_Cli, sorted by client
' name. Display_Data turns the two filter combos into a BindingSource filter and fills the
' calculated grid columns, including each client's current relationship from
' Extract_Client_History. Changing either combo re-runs Display_Data, and entering a row shows
' that client's profile. The data must be filled and bound before Display_Data runs, which is why
' m_setup_filters blocks the combo events during setup.
Option Explicit On
Imports System.Data.OleDb

Public Class EiFrmTemDspAllCli

    Private m_dataset_db As New DataSet
    Private m_dataAdapter_cli As OleDbDataAdapter
    Private m_setup_filters As Boolean
    Private m_cli_name As String

    Private Sub EiFrmTemDspAllCli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        Dim sql As String
        Dim dataAdapter As OleDbDataAdapter
        Dim newrow As DataRow
        Try
            sql = "select * from countrys where cou_beingused"
            dataAdapter = New OleDbDataAdapter(sql, Connection)
            dataAdapter.Fill(m_dataset_db, "countrys")
            ' The join keeps only clients whose cou_id matches a country row, and it adds cou_name
            ' so Display_Data can filter on it.
            sql = "select cli.*, " & _
                  "       cou.cou_name from clients as cli, countrys as cou where cli.cli_beingused and cou.cou_id =  cli.cou_id "
            Dim dataAdapter_cli As New OleDbDataAdapter(sql, Connection)
            dataAdapter_cli.Fill(m_dataset_db, "clients")
        Catch ex As Exception
            ' The sql variable is reused to hold the error text. The form closes before any
            ' binding is attempted.
            sql = _
                "Failed filling of the datastore in EiFrmTemDspAllCli/EiFrmTemDspAllCli_Load due to :-" & _
                g_crlf_twice & ex.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try
        ' Suppresses the SelectedIndexChanged handler while the combos are filled, so Display_Data doesn't
        ' run before the binding source has its data.
        m_setup_filters = True
        sql = ""
        ' An empty filter string selects every country row, and the sort string orders them by
        ' name.
        For Each newrow In m_dataset_db.Tables("countrys").Select(sql, "cou_name asc")
            Me.Cmb_Filter_Countrys.Items.Add(newrow("cou_name"))
        Next
        Me.Cmb_Filter_Countrys.SelectedIndex = 0
        Me.Cmb_Filter_Restrictions.SelectedIndex = 0
        m_setup_filters = False
        ' Bind data
        Me.Bindingsource_Cli.DataSource = m_dataset_db
        Me.Bindingsource_Cli.DataMember = "clients"
        Me.Bindingsource_Cli.Sort = "cli_name asc"
        Me.Display_Data()
        ' These header cells are looked up by column name, so each named column must exist in
        ' Dgv_Results or the lookup fails.
        Me.Dgv_Results.Columns("current_relationship").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.Dgv_Results.Columns("cli_procrelper").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.Dgv_Results.Columns("cli_procreldesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.Dgv_Results.Columns("cli_jobret").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.Dgv_Results.Columns("cli_jobpen").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.Dgv_Results.Columns("cli_jobbonus").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    Private Sub Display_Data()
        Dim from_per As Integer
        Dim dv_data As New DataSet
        Dim newrow As DataRow
        Dim filter As String
        Dim cli_name As String
        Dim selected_rows As DataRow()
        filter = Me.Cmb_Filter_Countrys.Text
        If filter = "[ALL]" Then
            ' A condition that almost always holds stands in for the [ALL] choice, so the
            ' restriction clause can still be appended with a leading "and".
            filter = "cou_name <> 'z' "
        Else
            ' Single quotes are doubled for the filter expression, so a country named O'Neil
            ' becomes 'O''Neil'.
            filter = "cou_name = '" & Replace(Me.Cmb_Filter_Countrys.Text, "'", "''") & "' "
        End If
        If Me.Cmb_Filter_Restrictions.Text = "[ALL]" Then
        Else
            filter = filter & "and cli_procrelimportant "
        End If
        Me.Bindingsource_Cli.Filter = filter
        ' Setup_Options indexes the grid at the current position, so it is skipped when the filter
        ' leaves no rows.
        If Not Me.Bindingsource_Cli.Count = 0 Then
            Setup_Options(Me.Bindingsource_Cli.Position)
        End If
        For Each row_dgv As DataGridViewRow In Me.Dgv_Results.Rows
            from_per = row_dgv.Cells("cli_procrelper").Value
            ' A zero percentage is shown as a blank cell rather than 0.
            If from_per = 0 Then
                row_dgv.Cells("from_per").Value = ""
            Else
                row_dgv.Cells("from_per").Value = from_per
            End If
        Next
        ' Extract relationship for all clients on particular tender
        Extract_Client_History(dv_data, g_tem_num, "ALL", g_client_relationship_factor, g_client_relationship_desc)
        'and match it to the datagridview table
        For Each row_dgv As DataGridViewRow In Me.Dgv_Results.Rows
            cli_name = row_dgv.Cells("cli_name").Value
            filter = "cli_name = '" & Replace(cli_name, "'", "''") & "' and ad_summary"
            selected_rows = dv_data.Tables("clienthistory").Select(filter)
            ' Only the first summary row found for the client is used. At least one such row must
            ' exist, or indexing the empty array throws.
            newrow = selected_rows(0)
            row_dgv.Cells("current_relationship").Value = newrow("cli_reldesc")
        Next
    End Sub

    Private Sub Cmb_Filter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Countrys.SelectedIndexChanged, Cmb_Filter_Restrictions.SelectedIndexChanged
        ' True only while the load handler is filling the combos.
        If m_setup_filters Then
        Else
            Me.Display_Data()
        End If
    End Sub

    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter
        Me.Setup_Options(e.RowIndex)
    End Sub

    Private Sub Setup_Options(ByVal p1 As Integer)
        ' p1 is a grid row index, coming either from RowEnter or from the binding position.
        Me.m_cli_name = Me.Dgv_Results.Item("cli_name", p1).Value
        If Me.m_cli_name = "" Then
            ' do nothing
        Else
            Me.lblcli_profile.Text = Convert.ToString(Me.Dgv_Results.Item("cli_profile", p1).Value)
        End If
    End Sub

End Class
