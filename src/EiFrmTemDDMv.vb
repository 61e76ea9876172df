' Loads one job's records for the current team and chosen period into a local DataSet, then fills
' the form's labels with the job's expected, actual and measured values. Four parameterized OleDb
' queries run inside one Try block; if any fails, a message is shown and the form closes before
' any label is set. The period-affects rows are split by tpaf_what into an expected-value group
' and an actual-value group, and each group becomes one line of text per row. The actual-value
' panel and the form height are then set from the expected-value adjustments label so the layout
' fits.
Imports System.Data.OleDb

Public Class EiFrmTemDDMv

    Private Sub EiFrmTemDDMv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dsmv As New DataSet
        Dim jooRow, tjiRow, tojRow, tpafRow As DataRow
        Dim comma_df As OleDbDataAdapter
        Dim comJoo_df As OleDbDataAdapter
        Dim comJoo_init As OleDbDataAdapter
        Dim comJoo_topf As OleDbDataAdapter
        Dim work_string As String
        Dim cjfjobRows() As DataRow

        Dim mytext, mytext2 As String
        Dim mycount As Integer

        Try

            ' OleDb uses positional ? markers, so the names passed to AddWithValue are ignored and
            ' only the order of the AddWithValue calls must match the order of the markers.
            work_string = "select * from jobs_on_offer where joo_jobnum = ?"
            comJoo_df = New OleDbDataAdapter(work_string, Connection)
            comJoo_df.SelectCommand.Parameters.AddWithValue("@joo_jobnum", JobNumber)
            work_string = "Select * from teams_jobs_identified where tem_num = ?" _
            & " and joo_jobnum = ?"
            comJoo_init = New OleDbDataAdapter(work_string, Connection)
            comJoo_init.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            comJoo_init.SelectCommand.Parameters.AddWithValue("@joo_jobnum", JobNumber)

            ' All four tables go into the same DataSet under distinct names, which is how the code
            ' after the Try finds them.
            comJoo_init.Fill(dsmv, "teams_jobs_identified")
            comJoo_df.Fill(dsmv, "jobs_on_offer")

            work_string = "Select * from teams_ongoing_jobs where tem_num = ?" _
            & " and joo_jobnum = ?" _
            & " and toj_per = ?"
            comJoo_topf = New OleDbDataAdapter(work_string, Connection)
            comJoo_topf.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            comJoo_topf.SelectCommand.Parameters.AddWithValue("@joo_jobnum", JobNumber)
            comJoo_topf.SelectCommand.Parameters.AddWithValue("@toj_per", g_period_chosen)
            comJoo_topf.Fill(dsmv, "teams_ongoing_jobs")

            ' Zero-change rows are left out and rows are sorted by affector, so the explanation
            ' lines below come out in affector order with no "by 0%" entries.
            work_string = "Select * from teams_period_affects where tem_num = ?" _
            & " and joo_jobnum = ?" _
            & " and tpaf_per = ? and tpaf_change <> 0 order by tpaf_affector"
            comma_df = New OleDbDataAdapter(work_string, Connection)
            comma_df.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            comma_df.SelectCommand.Parameters.AddWithValue("@joo_jobnum", JobNumber)
            comma_df.SelectCommand.Parameters.AddWithValue("@tpaf_per", g_period_chosen)
            comma_df.Fill(dsmv, "teams_period_affects")

        Catch ex As Exception

            work_string = "Failed filling of the datastore in EiFrmTemDDMv/EiFrmTemDDMv_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(work_string)
            Me.Close()
            ' Exit Sub is needed because Close does not end this handler, and the code below would
            ' otherwise read tables that may not exist.
            Exit Sub

        End Try

        ' Only the first row of each table is used, and these reads sit outside the Try, so each
        ' query is expected to return at least one row.
        jooRow = dsmv.Tables("jobs_on_offer").Rows(0)
        tjiRow = dsmv.Tables("teams_jobs_identified").Rows(0)
        tojRow = dsmv.Tables("teams_ongoing_jobs").Rows(0)

        lbltoj_efflab.Text = Format(tojRow("toj_efflab"), "##0.0")
        lbltji_valratio.Text = Format(tjiRow("tji_valratio"), "###,##0")
        lbl_evr_definition.Text = "(the bid submitted for the job " & Format(tjiRow("tji_bid"), "###,###,##0") & " / the total planned labour for the job " _
        & Format(jooRow("joo_estlabman"), "###,##0") & " labourers)"

        lbltoj_expval.Text = Format(tojRow("toj_expval"), "###,###,##0")

        lbltoj_expvalaff.Text = Format(tojRow("toj_expvalaff"), "#0.0##")
        ' A positive effect colours the label green and a negative one red, while zero keeps the
        ' default colours.
        If tojRow("toj_expvalaff") > 0 Then
            lbltoj_expvalaff.BackColor = Color.Green
            lbltoj_expvalaff.ForeColor = Color.White
        ElseIf tojRow("toj_expvalaff") < 0 Then
            lbltoj_expvalaff.BackColor = Color.Red
            lbltoj_expvalaff.ForeColor = Color.White
        End If

        mytext = ""

        work_string = "tpaf_what = 'EXPVAL'"
        cjfjobRows = dsmv.Tables("teams_period_affects").Select(work_string)

        For Each tpafRow In cjfjobRows

            ' mycount starts at zero, so the first matching row sets the text and each later row
            ' is appended after a line break.
            mycount = mycount + 1

            Select Case tpafRow("tpaf_affector")
                Case 1
                    ' The sign of tpaf_change picks the wording, and only its magnitude is printed
                    ' below. Case 6 always uses the "reduces" wording.
                    If tpafRow("tpaf_change") < 0 Then
                        work_string = "The lack of project manager expertise reduces job value by "
                    Else
                        work_string = "Project manager expertise increases job value by "
                    End If
                Case 2
                    If tpafRow("tpaf_change") < 0 Then
                        work_string = "The level of own labour layoffs across the company reduces job value by "
                    Else
                        work_string = "The level of own labour layoffs across the company increases job value by "
                    End If
                Case 3
                    If tpafRow("tpaf_change") < 0 Then
                        work_string = "The number of subcontractors used across the company reduces job value by "
                    Else
                        work_string = "The number of subcontractors used across the company increases job value by "
                    End If
                Case 6
                    work_string = "Completing the job before the end of the period reduces job value by "
            End Select

            ' For example, affector 1 with tpaf_change -2.5 gives "The lack of project manager
            ' expertise reduces job value by 2.5% ". The format prints one to three decimals.
            mytext2 = work_string & Format(System.Math.Abs(tpafRow("tpaf_change")), "##0.0##") & "% "

            If mycount = 1 Then
                mytext = mytext2
            Else
                mytext = mytext & g_crlf_single & mytext2
            End If

        Next

        If mytext = "" Then
            ' With no EXPVAL rows the text stays empty, so the label is hidden instead of shown
            ' blank.
            lbl_ev_adjustments.Visible = False
        Else
            lbl_ev_adjustments.Text = mytext
        End If

        lbltoj_actval.Text = Format(tojRow("toj_actval"), "###,##0")

        lbltoj_actvalaff.Text = Format(tojRow("toj_actvalaff"), "#0.0##")

        ' The counter and text are reset so the ACTVAL list starts fresh.
        mycount = 0
        mytext = ""

        work_string = "tpaf_what = 'ACTVAL'"
        cjfjobRows = dsmv.Tables("teams_period_affects").Select(work_string)

        For Each tpafRow In cjfjobRows

            mycount = mycount + 1

            Select Case tpafRow("tpaf_affector")
                Case 1
                    work_string = "Understaffing of the measurement department reduces job value by "
            End Select

            mytext2 = work_string & Format(System.Math.Abs(tpafRow("tpaf_change")), "##0.0##") & "% "

            If mycount = 1 Then
                mytext = mytext2
            Else
                mytext = mytext & g_crlf_single & mytext2
            End If

        Next

        If mytext = "" Then
            lbl_av_adjustments.Visible = False
        Else
            lbl_av_adjustments.Text = mytext
        End If

        lbltoj_meaval.Text = Format(tojRow("toj_meaval"), "###,###,##0")

        ' Hiding the label does not change its Top or Height, so the panel sits 4 pixels below the
        ' label's space either way. The form is then sized to end 40 pixels past the panel's
        ' bottom.
        ActualValuePanel.Top = lbl_ev_adjustments.Top + lbl_ev_adjustments.Height + 4
        Me.Height = ActualValuePanel.Top + ActualValuePanel.Height + 40

        Me.Text = "Measured Value for Job " & CStr(JobNumber) & " in Period " & CStr(g_period_chosen)

    End Sub

End Class
