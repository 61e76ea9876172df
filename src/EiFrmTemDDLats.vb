''' <summary>
''' Loads one teams_ongoing_jobs record for the current team, job and period when the form opens,
''' and shows its own-labour, sub-labour and total allocation figures as whole numbers in labels and
''' the form title.
''' </summary>
Public Class EiFrmTemDDLats


    Private Sub EiFrmTemDDLats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Retrieve data for team/job/period
        Dim ds As New DataSet
        Dim myAdapter As OleDb.OleDbDataAdapter

        Try

            ' OleDb binds the ? placeholders by position, not by name, so the three parameters
            ' below must be added in this same order.
            Dim sqlstr As String = "Select * from teams_ongoing_jobs where tem_num = ? and joo_jobnum = ? and toj_per = ?"

            myAdapter = New OleDb.OleDbDataAdapter(sqlstr, Connection)
            myAdapter.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            myAdapter.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            myAdapter.SelectCommand.Parameters.AddWithValue("toj_per", g_period_chosen)
            myAdapter.Fill(ds, "teams_ongoing_jobs")

        Catch ex As Exception
            Dim mystr As String
            mystr = "Failed filling of the datastore in EiFrmTemDDLats/EiFrmTemDDLats_Load due to :-" & _
            g_crlf_twice & ex.Message
            MsgBox(mystr)
            ' The form is closed and the sub is left so that the label filling below never runs
            ' against an unfilled DataSet.
            Me.Close()
            Exit Sub

        End Try

        ' Only the first matching row is displayed.
        With ds.Tables("teams_ongoing_jobs").Rows(0)

            ' The "##0" format shows a whole number with no thousands separator, so 1234.6
            ' displays as "1235".
            lbltoj_ownlabstart.Text = Format(.Item("toj_ownlabstart"), "##0")
            lbltoj_ownlabnew.Text = Format(.Item("toj_ownlabnew"), "##0")
            lbltoj_ownlabti.Text = Format(.Item("toj_ownlabti"), "##0")
            lbltoj_ownlabpay.Text = Format(.Item("toj_ownlabpay"), "##0")
            lbltoj_ownlabto.Text = Format(.Item("toj_ownlabto"), "##0")
            lbltoj_ownlaballoc.Text = Format(.Item("toj_ownlaballoc"), "##0")

            lbltoj_sublabstart.Text = Format(.Item("toj_sublabstart"), "##0")
            lbltoj_sublabadd.Text = Format(.Item("toj_sublabadd"), "##0")
            lbltoj_sublabrel.Text = Format(.Item("toj_sublabrel"), "##0")
            lbltoj_sublaballoc.Text = Format(.Item("toj_sublaballoc"), "##0")

            lbltoj_totlaballoc.Text = Format(.Item("toj_totlaballoc"), "##0")

            ' For job 17 in period 3, the title reads "Labour Allocated To Site for Job 17 in
            ' Period 3".
            Me.Text = "Labour Allocated To Site for Job " & JobNumber & " in Period " & g_period_chosen

        End With

    End Sub

End Class
