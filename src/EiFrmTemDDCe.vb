''' <summary>
''' Shows one teams_status record, picked by the team in g_tem_num and the period in
''' g_period_chosen, as formatted label text, and puts that period in the form title. The load
''' handler runs the parameterised query through an OleDb adapter on the shared Connection, then
''' reads the first returned row. If the query fails, the user sees the error message and the form
''' closes before any label is set.
''' </summary>
Public Class EiFrmTemDDCe

    Private Sub EiFrmTemDDCe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' populate labels with details

        Dim ds_teams_status As New DataSet
        Dim da_teams_status As System.Data.OleDb.OleDbDataAdapter
        Dim proposed_query As String
        Dim dr_teams_status As DataRow

        ' Define the Select command        
        Try
            proposed_query = "select * from teams_status" & _
                       " where tem_num = ? and tsf_per = ?"
            da_teams_status = New System.Data.OleDb.OleDbDataAdapter( _
                                      proposed_query, _
                                      Connection)
            ' OleDb binds ? placeholders by position, not name, so tem_num must be added before
            ' tsf_per.
            da_teams_status.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            da_teams_status.SelectCommand.Parameters.AddWithValue("tsf_per", g_period_chosen)

            da_teams_status.Fill(ds_teams_status, "teams_status")

        Catch ex As Exception
            Dim MsgBoxText As String
            MsgBoxText = "Failed filling of the datastore in EiFrmTemDDCe/EiFrmTemDDCe_Load due to :-" & _
             g_crlf_twice & ex.Message
            MsgBox(MsgBoxText)
            Me.Close()
            ' Leaving here keeps the code below from reading a table that was never filled.
            Exit Sub
        End Try

        ' If no row matches, the table is empty and Rows(0) raises an exception outside the Try.
        dr_teams_status = ds_teams_status.Tables("teams_status").Rows(0)
        ' put formatted values into labels
        lbltsf_initfwdwrk.Text = Format(dr_teams_status.Item("tsf_initfwdwrk"), "###,###,##0")
        lbltsf_workwon.Text = Format(dr_teams_status.Item("tsf_workwon"), "###,###,##0")
        lbltsf_fwdwrkafterbidding.Text = Format(dr_teams_status.Item("tsf_fwdwrkafterbidding"), "###,###,##0")
        lbltsf_capbseworkloadthreshold.Text = Format(dr_teams_status.Item("tsf_capbseworkloadthreshold"), "###,###,##0")
        ' No grouping here, so 85.6 shows as "86".
        lbltsf_capbseutilised.Text = Format(dr_teams_status.Item("tsf_capbseutilised"), "##0")
        ' The multiplier is joined unformatted, e.g. "(3 times the capital base value of
        ' 1,500,000)".
        lbl_timescapitalbase.Text = "(" & dr_teams_status.Item("tsf_maxfwdwrkcbmult") & _
            " times the capital base value of " & _
            Format(dr_teams_status.Item("tsf_capbsevalpriorbidding"), "###,###,##0") & ")"
        Me.Text = "Capital employed in period " & g_period_chosen
    End Sub
End Class
