Public Class EiFrmTemDspIndInv
    Private Sub EiFrmTemDspIndInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Sql As String
        Dim Da1 As OleDb.OleDbDataAdapter
        Dim Ds1 As New DataSet
        Dim Ds_ad As New DataSet
        Dim Dr_Inv As DataRow
        Dim Cstr_find As String
        Dim selrow() As DataRow
        Dim tirow() As DataRow

        'Extract the investment g_inv_num, its history and the team's stake in it
        Try
            Sql = "select * from investments where inv_num = ?"
            Da1 = New OleDb.OleDbDataAdapter(Sql, Connection)
            Da1.SelectCommand.Parameters.AddWithValue("inv_num", g_inv_num)
            Da1.Fill(Ds1, "investments")

            ' As in the investment picker, only periods before TeamCpc are loaded, so the history
            ' never shows the current period.
            Sql = "select * from investment_history where inv_num = ? and invh_per < ?"
            Da1 = New OleDb.OleDbDataAdapter(Sql, Connection)
            Da1.SelectCommand.Parameters.AddWithValue("inv_num", g_inv_num)
            Da1.SelectCommand.Parameters.AddWithValue("invh_per", TeamCpc)
            Da1.Fill(Ds1, "investment_history")

            Sql = "select * from teams_investments where tem_num = ? and inv_num = ?"
            Da1 = New OleDb.OleDbDataAdapter(Sql, Connection)
            Da1.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            Da1.SelectCommand.Parameters.AddWithValue("inv_num", g_inv_num)
            Da1.Fill(Ds1, "teams_investments")
        Catch ex As Exception
            Sql = "Failed filling of the datastore in EiFrmTemDspIndInv/EiFrmTemDspIndInv_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(Sql)
            Me.Close()
            Exit Sub
        End Try

        ' The caller passes the inv_num of an investment row it shows, so Rows(0) exists.
        Dr_Inv = Ds1.Tables("investments").Rows(0)

        lbl_current.Text = UCase(Dr_Inv("inv_name"))
        lblinv_desc.Text = Dr_Inv("inv_desc")
        lblinv_usefrom.Text = Dr_Inv("inv_usefrom")
        lblinv_profile.Text = Dr_Inv("inv_profile")

        ' The status is worded as in the investment picker. No list of investments already held is
        ' passed, so the status reads "Available" or, once the investment has ceased trading,
        ' "Ceased trading".
        Call Determine_Investment_Availability(Ds_ad, g_tem_num, TeamCpc, New List(Of String))
        Cstr_find = "inv_num = " & g_inv_num
        selrow = Ds_ad.Tables("selinv").Select(Cstr_find)
        If selrow.Count > 0 Then
            lblinv_status_desc.Text = selrow(0)("inv_status_desc")
        End If

        ' Each history row gets the team's stake in that period, as in the investment picker: the
        ' first team row of the period with a required value other than 0, else 0.
        For Each invh As DataRow In Ds1.Tables("investment_history").Rows
            invh("invh_amtinvested") = 0
            invh("invh_retvalue") = 0

            Cstr_find = "ti_per = " & invh("invh_per") & " and ti_reqvalue <> 0"
            tirow = Ds1.Tables("teams_investments").Select(Cstr_find)
            If tirow.Count > 0 Then
                invh("invh_amtinvested") = tirow(0)("ti_reqvalue")
                invh("invh_retvalue") = tirow(0)("ti_retvalue")
            End If
        Next

        BindingSource_Invh.DataSource = Ds1
        BindingSource_Invh.DataMember = "investment_history"
        BindingSource_Invh.Sort = "invh_per"
        ' The grid is joined to its binding source only now that the source holds the table. A
        ' grid joined earlier, in InitializeComponent, shows its rows empty under Mono.
        DGV_Pr.DataSource = BindingSource_Invh
        DGV_Pr.ClearSelection()

        ' Header alignment is set to match the cell alignment the designer gives these columns.
        DGV_Pr.Columns("invh_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Pr.Columns("invh_return").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Pr.Columns("invh_amtinvested").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Pr.Columns("invh_retvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

End Class
