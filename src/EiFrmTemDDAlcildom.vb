Imports System.Data.OleDb

Public Class EiFrmTemDDAlcildom

    Private Sub EiFrmTemDDAlcildom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' routine to show the cost of an ineffective labourer due to overmanning for the displayed job and period

        Dim Wstr As String = ""
        Dim Wadapter As OleDbDataAdapter
        Dim Wds As New DataSet()
        Dim w_row As DataRow

        Try
            ' OleDb matches the ? placeholders by position, so the parameters below must be added
            ' in this order; the @ names are not used for matching.
            Wstr = "Select * from teams_ongoing_jobs where tem_num = ? and joo_jobnum = ? and toj_per = ?"
            Wadapter = New OleDbDataAdapter(Wstr, Connection)
            Wadapter.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            Wadapter.SelectCommand.Parameters.AddWithValue("@joo_jobnum", JobNumber)
            Wadapter.SelectCommand.Parameters.AddWithValue("@toj_per", g_period_chosen)

            ' Fill adds only the rows that match team, job and period, so the table can come back
            ' empty.
            Wadapter.Fill(Wds, "teams_ongoing_jobs")

        Catch ex As Exception
            Wstr = "Failed filling of the datastore in EiFrmTemDDAlcildom/EiFrmTemDDAlcildom_Load due to :-" & _
                g_crlf_twice & ex.Message
            MsgBox(Wstr)
            Me.Close()
            ' Leaving here stops the row lookup below from running after a failed fill.
            Exit Sub
        End Try

        ' Only the first matching row is used, and the code expects the query to return at least
        ' one.
        w_row = Wds.Tables("teams_ongoing_jobs").Rows(0)

        ' The annual cost is turned into a per-period figure, e.g. 52,000 / 4 shows as 13,000; the
        ' format puts in thousands separators and drops decimals.
        lbl_costinefflabonsiteeachperiod.Text = Format(g_costinefflabonsite / 4, "###,##0")
        lbltoj_inefflabovermanning.Text = w_row("toj_inefflabovermanning")
        lbl_cil_definition.Text = "(the annual cost of an ineffective labourer " & _
            Format(g_costinefflabonsite, "###,##0") & " / 4)"

        lbltoj_addlabcostom.Text = Format(w_row("toj_addlabcostom"), "###,##0")

        Me.Text = "Cost Of Ineffective Labour Due To Overmanning for Job " & JobNumber & " in Period " & _
            g_period_chosen

    End Sub

End Class
