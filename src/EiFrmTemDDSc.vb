Imports System.Data.OleDb
Public Class EiFrmTemDDSc

    ''' <summary>
    ''' Reads the job, this team's record for the chosen period and the factors on its expected site
    ''' cost, keyed by JobNumber, g_tem_num and g_period_chosen.
    ''' </summary>
    Private Sub EiFrmTemDDSc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Used to display the factors affecting the site cost budget for a specific team for  m_jobnumber.
        ' Called from   EiFrmCyc14_T3C
        '               LABSCBUD button/ doubleclick on Site Cost Budget Group Box.
        Dim ds As New DataSet
        Dim oda_joo, oda_toj, oda_tpa As OleDbDataAdapter
        Dim j As Integer
        Dim dr_joo, dr_toj, dr_tpa As DataRow
        Dim query As String
        Dim str_pa As String = ""

        Try
            '  get the ds for jobs_on_offer ready by filling it 

            query = "select * from jobs_on_offer where joo_jobnum = ?"
            oda_joo = New OleDbDataAdapter(query, Connection)
            ' OLE DB binds the "?" placeholders by position, so the AddWithValue calls must follow
            ' the order of the placeholders in the query.
            oda_joo.SelectCommand.Parameters.AddWithValue("?", JobNumber)
            oda_joo.Fill(ds, "jobs_on_offer")

            '  get the ds for teams_ongoing_jobs ready by filling it 
            query = "Select * from teams_ongoing_jobs where tem_num = ? and joo_jobnum = ? and toj_per = ?"
            oda_toj = New OleDbDataAdapter(query, Connection)
            oda_toj.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            oda_toj.SelectCommand.Parameters.AddWithValue("?", JobNumber)
            oda_toj.SelectCommand.Parameters.AddWithValue("?", g_period_chosen)
            oda_toj.Fill(ds, "teams_ongoing_jobs")
            '
            '  get the ds for teams_period_affects ready by filling it in increasing order of tpaf_affector which must be LAB
            '  LAB means that the factor affects more than one teams_ongoing_jobs
            '  OPE will only affect this record in teams_ongoing_jobs.
            '
            query = "Select * from teams_period_affects where tem_num = ? and joo_jobnum = ? and tpaf_per = ?" _
            & " and tpaf_what = 'EXPSITECOST' and tpaf_change <> 0" _
            & " order by tpaf_affector"
            ' Zero changes are excluded here, so every row read below adds one line to the
            ' adjustments text.
            oda_tpa = New OleDbDataAdapter(query, Connection)
            oda_tpa.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            oda_tpa.SelectCommand.Parameters.AddWithValue("?", JobNumber)
            oda_tpa.SelectCommand.Parameters.AddWithValue("?", g_period_chosen)
            oda_tpa.Fill(ds, "teams_period_affects")
        Catch ex As Exception
            query = "Failed filling of the datastore in EiFrmTemDDSc/EiFrmTemDDSc_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(query)
            Me.Close()
            Exit Sub
        End Try

        ' Set dr for the one and only row in jobs_on_offer
        dr_joo = ds.Tables("jobs_on_offer").Rows(0)
        ' Requires at least one matching row in each table; only the first row is shown.
        dr_toj = ds.Tables("teams_ongoing_jobs").Rows(0)

        lbltoj_totlaballoc.Text = Format(dr_toj.Item("toj_totlaballoc"), "##0")

        lbljoo_estsitecostratio.Text = Format(dr_joo.Item("joo_estsitecostratio"), "###,##0")
        lbl_scr_definition.Text = "(the estimated site cost for the job " & Format(dr_joo.Item("joo_estsitecost"), "###,###,##0") _
            & " / the total planned labour for the job " & Format(dr_joo.Item("joo_estlabman"), "###,##0") & " labourers)"


        lbltoj_sitecostlab.Text = Format(dr_toj.Item("toj_sitecostlab"), "###,##0")

        lbltoj_minsitecostadj.Text = Format(dr_toj.Item("toj_minsitecostadj"), "###,##0")

        lbltoj_expsitecost.Text = Format(dr_toj.Item("toj_expsitecost"), "###,##0")

        ' Shows one to three decimals, e.g. -2.5 gives "-2.5" and 0.1234 gives "0.123".
        lbltoj_expsitecostaff.Text = Format(dr_toj.Item("toj_expsitecostaff"), "#0.0##")
        '
        ' Now colour the labour adjustment background according to the sign on the teams_ongoing_jobs_expsitecostaff.
        '       Green if negative i.e. the the sitecostlabreal will be less than the expected.
        '       Red if positive i.e. the sitecostlabreal will be more than the expected site cost
        '
        Select Case dr_toj.Item("toj_expsitecostaff")
            ' At zero neither case matches, so the designer's green on white stays.
            Case Is < 0
                lbltoj_expsitecostaff.BackColor = Color.Green
                lbltoj_expsitecostaff.ForeColor = Color.White
            Case Is > 0
                lbltoj_expsitecostaff.BackColor = Color.Red
                lbltoj_expsitecostaff.ForeColor = Color.White
        End Select
        '
        '   Now concatenate the all the affectors for  'expsitecost' so that you can then fill 
        '   up the lbl_adjustments
        '
        str_pa = ""
        For Each dr_tpa In ds.Tables("teams_period_affects").Rows
            j = j + 1
            Select Case dr_tpa.Item("tpaf_affector")
                ' Affector 1 always uses the "increases" wording, whatever the sign of its change.
                Case 1      ' sitecost uses the 'less than' wording
                    query = "Understaffing of the head office department increases site costs by "
                Case Else
                    ' The sign picks the verb, so the amount is then shown without sign, e.g. -2.5
                    ' gives "reduces site costs by 2.5% ".
                    If dr_tpa.Item("tpaf_change") < 0 Then
                        query = dr_tpa.Item("tpaf_desc") & " reduces site costs by "
                    Else
                        query = dr_tpa.Item("tpaf_desc") & " increases site costs by "
                    End If
            End Select
            '
            ' Now add the amount of the change
            '
            query = query & Format(Math.Abs(dr_tpa.Item("tpaf_change")), "##0.0#") & "% "
            ' put in a crlf if not first one
            If j = 1 Then
                ' j counts the rows, so only the first entry has no leading line break.
                str_pa = query
            Else
                str_pa = str_pa & g_crlf_single & query
            End If
        Next
        '
        ' If there are no factors discard the lbl_adjustments
        '
        If str_pa = "" Then
            ' Pan_Asc is still placed from this hidden label's Top and Height.
            lbl_adjustments.Visible = False
        Else
            lbl_adjustments.Text = str_pa
        End If
        '
        ' Now display the total actual site cost
        '
        lbltoj_actsitecost.Text = Format(dr_toj.Item("toj_actsitecost"), "###,###,##0")
        '
        ' the asc must appear after all labels
        '
        Pan_Asc.Top = lbl_adjustments.Top + lbl_adjustments.Height + 4
        '
        ' Use the form header to trace which form is being used to trace request
        '
        Me.Text = "Site Cost for Job " & JobNumber & " in Period " & g_period_chosen

    End Sub
End Class
