''' <summary>
''' On load, fills one DataSet with the jobs_on_offer row for JobNumber, the teams_jobs_identified
''' row for g_tem_num and JobNumber, and the teams_ongoing_jobs row for those plus g_period_chosen.
''' It then formats values from those three rows into labels. The proportion of the job progressed
''' is derived by dividing the period's actual value by the bid. A failed fill shows the error and
''' closes the form before any label is set.
''' </summary>
Public Class EiFrmTemDDDc
    Private Sub JobDesignCostForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '20090123. Will display
        ' (i) expected design cost for the job - view only
        ' (ii) actual design cost for the job this period
        ' (iii) Proportion of the job progressed in the period
        ' (iv) Actual value earned in the period from progressing the job
        Dim ds As New DataSet
        Try
            Dim string_SQL As String = "select * from jobs_on_offer where joo_jobnum = ?"
            Dim adapter_joo As New OleDb.OleDbDataAdapter(string_SQL, Connection)
            ' OleDb parameters bind by position, so the AddWithValue calls must follow the order
            ' of the ? placeholders.
            adapter_joo.SelectCommand.Parameters.AddWithValue("?", JobNumber)
            adapter_joo.Fill(ds, "jobs_on_offer")
            string_SQL = "Select * from teams_jobs_identified where tem_num = ? and joo_jobnum = ?"
            Dim adapter_tji As New OleDb.OleDbDataAdapter(string_SQL, Connection)
            ' Added as g_tem_num then JobNumber to match tem_num then joo_jobnum in the query.
            adapter_tji.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            adapter_tji.SelectCommand.Parameters.AddWithValue("?", JobNumber)
            adapter_tji.Fill(ds, "teams_jobs_identified")
            string_SQL = "Select * from teams_ongoing_jobs where tem_num = ? and joo_jobnum = ? and toj_per = ?"
            Dim adapter_toj As New OleDb.OleDbDataAdapter(string_SQL, Connection)
            adapter_toj.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            adapter_toj.SelectCommand.Parameters.AddWithValue("?", JobNumber)
            adapter_toj.SelectCommand.Parameters.AddWithValue("?", g_period_chosen)
            adapter_toj.Fill(ds, "teams_ongoing_jobs")
        Catch ex As Exception
            Dim string_message As String = "Failed filling of the datastore in JobDesignCostForm/JobDesignCostForm_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(string_message)
            ' Exiting here stops the row reads below from running on tables that were not filled.
            Me.Close()
            Exit Sub
        End Try
        Dim joo_row, tji_row, toj_row As DataRow
        ' Only the first row of each table is read, and these reads are outside the Try.
        joo_row = ds.Tables("jobs_on_offer").Rows(0)
        tji_row = ds.Tables("teams_jobs_identified").Rows(0)
        toj_row = ds.Tables("teams_ongoing_jobs").Rows(0)

        lbljoo_estdescost.Text = Format(joo_row("joo_estdescost"), "###,##0")
        ' The fee percentage is formatted with no decimal places.
        lbl_edc_definition.Text = "(" & Format(joo_row("joo_estdesfee"), "##0") & "% of the estimated build cost for the job of " & Format(joo_row("joo_estbldcost"), "###,##0") & ")"
        ' For example, toj_actval 25,000 against tji_bid 100,000 gives 0.250.
        Dim var_propjobcompleted As Single = toj_row("toj_actval") / tji_row("tji_bid")
        lbl_propjobcompleted.Text = Format(var_propjobcompleted, "0.000")
        lbl_propjobcompleted_definition.Text = "(Actual value earned in period from progressing the job " & Format(toj_row("toj_actval"), "###,##0") & " / the bid value of the job " & Format(tji_row("tji_bid"), "###,###,##0") & ")"
        lbltoj_descost.Text = Format(toj_row("toj_descost"), "###,###,##0")
        Me.Text = "Design Cost for Job " & JobNumber & " in Period " & g_period_chosen
    End Sub
End Class
