' Loads one team's ongoing-job record for the chosen job and period, then shows its labour, the
' share of the job left, the labour that share implies and the per-period cost of an ineffective
' labourer.
Imports System.Data.OleDb
Public Class EiFrmTemDDAlcildce

    Private Sub EiFrmTemDDAlcildce_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds_toj As New DataSet
        Dim row_toj As DataRow
        Dim s_sql, s As String
        Dim da As OleDbDataAdapter
        Dim projob_left, ineff_lab_left As Single
        Try
            s_sql = "Select * from teams_ongoing_jobs where tem_num = ? and joo_jobnum = ? and toj_per = ?"
            ' OleDb binds the ? markers by position, so the parameters below must stay in this
            ' order.
            da = New OleDbDataAdapter(s_sql, Connection)
            da.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da.SelectCommand.Parameters.AddWithValue("@joo_jobnum", JobNumber)
            da.SelectCommand.Parameters.AddWithValue("@toj_per", g_period_chosen)
            da.Fill(ds_toj, "teams_ongoing_jobs")
        Catch ex As Exception
            s_sql = "Failed filling of the datastore in EiFrmTemDDAlcildce/EiFrmTemDDAlcildce_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(s_sql)
            ' Leaving here keeps the display code from reading an unfilled table.
            Close()
            Exit Sub
        End Try
        row_toj = ds_toj.Tables("teams_ongoing_jobs").Rows(0)
        lbltoj_efflab.Text = (Format(row_toj("toj_efflab"), "###,##0")) ' current labour (whole numbers)
        ' Work left is the fraction not yet completed, e.g. a ratio of 0.75 leaves 0.250.
        projob_left = 1 - row_toj("toj_compratio")
        lbl_projobleft.Text = Format$(projob_left, "0.000")
        lbl_cr_definition.Text = "(1 - completion ratio of " & Format(row_toj("toj_compratio"), "0.000") & ")"
        ' E.g. labour of 40 with 0.25 left gives 10.0.
        ineff_lab_left = row_toj("toj_efflab") * projob_left
        lbl_ineffective_lab_left.Text = Format(ineff_lab_left, "##0.0")
        ' A period is a quarter year, e.g. 20,000 annually gives 5,000.
        lbl_costinefflabonsiteeachperiod.Text = Format(g_costinefflabonsite / 4, "###,##0")
        lbl_cil_definition.Text = "(the annual cost of an ineffective labourer " & Format(g_costinefflabonsite, "###,##0") & " / 4)"
        lbltoj_addlabcostec.Text = (Format(row_toj("toj_addlabcostec"), "###,##0")) ' cost of holding excess labour
        Me.Text = "Cost Of Ineffective Labour Due To Completing Job " & JobNumber & " Early In Period " & g_period_chosen
    End Sub
End Class
