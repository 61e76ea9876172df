''' <summary>
''' Shows a read-only breakdown of one team's build cost for one job in one period. On load it fills
''' three tables from the shared Connection, using JobNumber, g_tem_num and g_period_chosen as query
''' parameters. It then copies figures from the first row of the job table and the team table into
''' labels. Each cost adjustment row becomes one sentence, and the sentences are stacked into a
''' single label. The lower panel and the form height are then moved to fit that label. If any query
''' fails, a message is shown and the form closes before any label is set.
''' </summary>
Public Class EiFrmTemDDBc
    
    Private Sub EiFrmTemDDBc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds_tsf As New DataSet
        Dim da_tsf_jobs_on_offer As OleDb.OleDbDataAdapter
        Dim da_tsf_teams_ongoing_jobs As OleDb.OleDbDataAdapter
        Dim da_teams_period_affects As OleDb.OleDbDataAdapter
        Dim sql_cmd As String
        Dim Exception_msg As String
        Dim row_joo As DataRow
        Dim row_toj As DataRow
        Dim row_tpaf As DataRow

        Try
            sql_cmd = "select * from jobs_on_offer where joo_jobnum = ?"
            da_tsf_jobs_on_offer = New OleDb.OleDbDataAdapter(sql_cmd, Connection)
            ' OleDb binds parameters by position, not by name, so the AddWithValue calls must
            ' follow the order of the ? markers in the SQL.
            da_tsf_jobs_on_offer.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            da_tsf_jobs_on_offer.Fill(ds_tsf, "jobs_on_offer")

            sql_cmd = "Select * from teams_ongoing_jobs where tem_num = ? and joo_jobnum = ? and toj_per = ?"
            da_tsf_teams_ongoing_jobs = New OleDb.OleDbDataAdapter(sql_cmd, Connection)
            da_tsf_teams_ongoing_jobs.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            da_tsf_teams_ongoing_jobs.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            da_tsf_teams_ongoing_jobs.SelectCommand.Parameters.AddWithValue("toj_per", g_period_chosen)
            da_tsf_teams_ongoing_jobs.Fill(ds_tsf, "teams_ongoing_jobs")

            ' Only nonzero adjustments to the expected build cost are read, ordered by affector
            ' code so the sentences appear in that order.
            sql_cmd = "Select * from teams_period_affects " _
            & "where tem_num = ? " _
            & "and joo_jobnum = ? " _
            & "and tpaf_per = ? " _
            & "and tpaf_what = 'EXPBLDCOST' " _
            & "and tpaf_change <> 0 " _
            & "order by tpaf_affector"
            da_teams_period_affects = New OleDb.OleDbDataAdapter(sql_cmd, Connection)
            da_teams_period_affects.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            da_teams_period_affects.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            da_teams_period_affects.SelectCommand.Parameters.AddWithValue("tpaf_per", g_period_chosen)
            da_teams_period_affects.Fill(ds_tsf, "teams_period_affects")

        Catch ex As Exception
            Exception_msg = "Failed filling of the datastore in " _
            & "EiFrmTemDDBc/EiFrmTemDDBc_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(Exception_msg)
            Me.Close()
            Exit Sub
        End Try

        ' Each table needs at least one row here. Only the first row is used if more come back.
        row_joo = ds_tsf.Tables("jobs_on_offer").Rows(0)
        row_toj = ds_tsf.Tables("teams_ongoing_jobs").Rows(0)

        lbltoj_efflab.Text = Format(row_toj.Item("toj_efflab"), "##0.0")

        lbljoo_estbldcostratio.Text = _
        Format(row_joo.Item("joo_estbldcostratio"), "###,##0")
        lbl_bcr_definition.Text = _
        "(the estimated build cost for the job " _
        & Format(row_joo.Item("joo_estbldcost"), "###,##0") & " / " _
        & "the total planned labour of " _
        & Format(row_joo.Item("joo_estlabman"), "###,##0") & " labourers)"

        lbltoj_compratio.Text = "n/a"
        ' A zero ratio is treated as not available, so the label keeps showing "n/a".
        If row_toj.Item("toj_compratio") <> 0 Then
            lbltoj_compratio.Text = _
            Format(row_toj.Item("toj_compratio"), "##0.000")
        End If

        lbltoj_expbldcost.Text = _
        Format(row_toj.Item("toj_expbldcost"), "###,###,##0")

        lbltoj_expbldcostaff.Text = _
        Format(row_toj.Item("toj_expbldcostaff"), "#0.0##")

        ' A negative adjustment (cost lowered) turns the label green and a positive one red.
        ' Exactly zero keeps the label's designer colours.
        Select Case row_toj.Item("toj_expbldcostaff")
            Case Is < 0
                lbltoj_expbldcostaff.BackColor = Color.Green
                lbltoj_expbldcostaff.ForeColor = Color.White
            Case Is > 0
                lbltoj_expbldcostaff.BackColor = Color.Red
                lbltoj_expbldcostaff.ForeColor = Color.White
        End Select

        Dim iline_count As Integer
        Dim jline As String
        Dim kline As String
        kline = ""

        For Each row_tpaf In ds_tsf.Tables("teams_period_affects").Rows
            iline_count = iline_count + 1

            'teams_period_affects records
            Select Case row_tpaf.Item("tpaf_affector")
                ' Affector codes 1, 2, 4 and 5 use fixed wording whatever the sign of tpaf_change.
                ' Code 3 and the catch-all case choose "reduces" or "increases" by the sign.
                Case 1 'head office department understaffing
                    jline = "Understaffing of the head office department increases build costs by "
                Case 2 'QHSE department understaffing
                    jline = "Understaffing of the QHSE department staffing increases build costs by "
                Case 3 'design consultant expertise
                    If row_tpaf.Item("tpaf_change") < 0 Then
                        jline = "Design consultant expertise reduces build costs by "
                    Else
                        jline = "The lack of design consultant expertise increases build costs by "
                    End If
                Case 4 'design consultancy BIM experience
                    jline = "The BIM experience of the design consultant reduces build costs by "
                Case 5 'design consultant location relative to the job
                    jline = "The location of the design consultant relative to the job increases build costs by "
                ' Codes 101 to 200 use the stored description and always say "reduces".
                Case 101 To 200
                    jline = row_tpaf.Item("tpaf_desc") & " reduces build costs by "
                Case Else
                    If row_tpaf.Item("tpaf_change") < 0 Then
                        jline = row_tpaf.Item("tpaf_desc") & " reduces build costs by "
                    Else
                        jline = row_tpaf.Item("tpaf_desc") & " increases build costs by "
                    End If
            End Select
            ' The wording already carries the direction, so only the size is shown. For example,
            ' code 3 with a change of -2.5 gives "Design consultant expertise reduces build costs
            ' by 2.5% ".
            jline = jline & Format(Math.Abs(row_tpaf.Item("tpaf_change")), "##0.0##") & "% "

            ' The first sentence starts the text, and later ones are joined with g_crlf_single so
            ' that each adjustment sits on its own line.
            If iline_count = 1 Then
                kline = jline
            Else
                kline = kline & g_crlf_single & jline
            End If

        Next

        ' With no adjustment rows the label is hidden, but its position is still used below to
        ' place the panel.
        If kline = "" Then
            lbl_adjustments.Visible = False
        Else
            lbl_adjustments.Text = kline
        End If

        lbltoj_actbldcost.Text = Format(row_toj.Item("toj_actbldcost"), "###,##0")

        ' Pan_Abc sits 4 pixels below the adjustments label, and the form ends 40 pixels below the
        ' panel, so a longer list of adjustments makes a taller form.
        Pan_Abc.Top = lbl_adjustments.Top + lbl_adjustments.Height + 4
        Me.Height = Pan_Abc.Top + Pan_Abc.Height + 40

        Me.Text = "Build Cost for Job " & JobNumber & " in Period " & g_period_chosen

    End Sub
End Class
