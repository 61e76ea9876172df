' Shows the details of one ongoing job for a chosen period and opens drill-down screens from them.
' Entering a row in Dgv_Results_Jp records its period, looks for matching rows in the
' "teams_ongoing_jobs" table and, if there are any, has Display_Ongoing_Job_Details fill the
' labels and choose which drill-down buttons to show. The button handlers then copy the job
' number, the chosen period and sometimes a mode string or m_prd_num into shared globals, and open
' a fresh copy of the target form, which reads those globals. So a row must have been entered
' before a drill-down is used.
Partial Public Class EiFrmTemAnaJobInd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all the drill-down buttons. It tells them apart by the suffix of the
    ''' clicked control's name, so a new button needs the same "Btn_DD_" prefix and a matching Case.
    ''' </summary>
    Private Sub Btn_DD_Click(sender As Object, e As EventArgs) Handles Btn_DD_Prj.Click, _
    Btn_DD_Mv.Click, Btn_DD_Rsk.Click, Btn_DD_Sc.Click, Btn_DD_Bc.Click, Btn_DD_Lats.Click, _
    Btn_DD_Dc.Click, Btn_DD_Bid.Click, Btn_DD_Ildom.Click, Btn_DD_Ildce.Click

        Dim ls_btn_name As String = sender.name.ToString
        ' "Btn_DD_" is seven characters, so Mid from position 8 keeps the suffix only; for
        ' example, "Btn_DD_Ildom" gives "Ildom".
        Dim ls_btn As String = Mid(ls_btn_name, 8)

        ' The job and the period are put in the shared globals before any screen is opened.
        JobNumber = m_row_joo("joo_jobnum")
        g_period_chosen = m_period_chosen

        'set up the criteria and map to a specific screen
        Select Case ls_btn
            Case "Bid"
                EiFrmTemDspIndBid.Close()
                EiFrmTemDspIndBid = Nothing
                ' With Visual Basic default form instances, setting the form to Nothing drops the
                ' old instance, so Show builds a new one that loads again with the globals just
                ' set.
                EiFrmTemDspIndBid.Show()

            Case "Lats"
                EiFrmTemDDLats.Close()
                EiFrmTemDDLats = Nothing
                EiFrmTemDDLats.Show()

            Case "Dc"
                EiFrmTemDDDc.Close()
                EiFrmTemDDDc = Nothing
                EiFrmTemDDDc.Show()

            Case "Bc"
                EiFrmTemDDBc.Close()
                EiFrmTemDDBc = Nothing
                EiFrmTemDDBc.Show()

            Case "Sc"
                EiFrmTemDDSc.Close()
                EiFrmTemDDSc = Nothing
                EiFrmTemDDSc.Show()

            Case "Rsk"
                ' The risk screen is told through g_mode_string which mode to use before it is
                ' created.
                g_mode_string(1, 1) = "COST"

                EiFrmTemAnaJobIndRsk.Close()
                EiFrmTemAnaJobIndRsk = Nothing
                EiFrmTemAnaJobIndRsk.Show()

            Case "Ildom"
                EiFrmTemDDAlcildom.Close()
                EiFrmTemDDAlcildom = Nothing
                EiFrmTemDDAlcildom.Show()

            Case "Ildce"
                EiFrmTemDDAlcildce.Close()
                EiFrmTemDDAlcildce = Nothing
                EiFrmTemDDAlcildce.Show()

            Case "Mv"
                EiFrmTemDDMv.Close()
                EiFrmTemDDMv = Nothing
                EiFrmTemDDMv.Show()

            Case "Prj"
                ' The project screen also needs the period number that Display_Ongoing_Job_Details
                ' stored from the row's prd_num.
                g_prd_num = m_prd_num
                EiFrmTemDspIndPrj.Close()
                EiFrmTemDspIndPrj = Nothing
                EiFrmTemDspIndPrj.Show()

        End Select

    End Sub

    Private Sub Btn_Tender_Report_Click(sender As Object, e As EventArgs) Handles Btn_Tender_Report.Click

        JobNumber = m_row_joo("joo_jobnum")
        g_mode_string(1, 1) = "SINGLE_JOB"
        ' The tender report is run for the period after the job's joo_per; for example, joo_per 3
        ' opens it with period 4.
        g_period_chosen = m_row_joo("joo_per") + 1

        EiFrmTemAnaProTen.Close()
        EiFrmTemAnaProTen = Nothing
        EiFrmTemAnaProTen.Show()

    End Sub

    Private Sub Dgv_Results_Jp_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Dgv_Results_Jp.RowEnter

        ' The grid's ad_compper value is the period used to match toj_per in the ongoing jobs
        ' table, and it also becomes the period later passed to drill-down screens.
        m_period_chosen = Dgv_Results_Jp.Item("ad_compper", e.RowIndex).Value 'NB it's ad_compper in addition to toj_per
        Dim ls_filter_1 As String
        Dim row() As DataRow
        Dim int_count As Integer

        'work out which row has been chosen
        ls_filter_1 = "toj_per = " & m_period_chosen
        row = m_dataset_db.Tables("teams_ongoing_jobs").Select(ls_filter_1)
        Pan_Jp_Detail.Visible = False

        'get the joo details for this company
        int_count = row.Count
        ' When no row matches, the panel stays hidden from the step above, so no stale details
        ' from an earlier row stay on show.
        If int_count = 0 Then

        Else
            Display_Ongoing_Job_Details()
            Pan_Jp_Detail.Visible = True 'reinstate the panel

        End If

    End Sub
    ''' <summary>
    ''' Fills the detail panel from the first "teams_ongoing_jobs" row whose toj_per equals
    ''' m_period_chosen. It relies on the caller having checked that such a row exists.
    ''' </summary>
    Private Sub Display_Ongoing_Job_Details()

        'this data is obtained from the database
        'it assumes that number of ongoing jobs has been set to 1

        Dim ls_filter_1 As String
        Dim int_count As Integer
        Dim row() As DataRow

        Dim row_joo As DataRow
        Dim lsng_over_man As Single

        'Work out which row is being displayed
        ls_filter_1 = "toj_per = " & m_period_chosen
        row = m_dataset_db.Tables("teams_ongoing_jobs").Select(ls_filter_1)
        ' Only the first match is used, in line with the assumption of one ongoing job noted
        ' above.
        row_joo = row(0)

        'extract the period run in the period
        m_prd_num = row_joo("prd_num")

        'make descriptive components dependant on job type
        'if dc then these are not shown in any case
        Pan_Jp_Dc.Visible = False

        ' The job type comes from the form-level m_row_joo, not from the period row. The design
        ' cost panel is shown only for type "DB".
        Select Case m_row_joo("joo_type")

            Case Is = "DB"

                'NB these costs are to date costs
                lbltoj_descost.Text = Format(row_joo("toj_descost"), "###,###,##0")

                Pan_Jp_Dc.Visible = True

        End Select

        ' For a job marked "L" (late completing), the labour-limit labels show "n/a". Otherwise
        ' the sector standard in column 5 is read as an overmanning percentage.
        Select Case row_joo("toj_compsched")

            Case Is = "L"

                lbl_planned_labour.Text = "n/a"
                lbl_overmanning_permitted.Text = "n/a"
                lbl_effective_labour_limit.Text = "n/a"

            Case Else

                lbl_planned_labour.Text = Format(row_joo("toj_planlabman"), "###,###,##0")
                lbl_overmanning_permitted.Text = SectorStandards(m_row_joo("joo_sect"), 5)
                ' The limit is the planned labour raised by that percentage; for example, 20
                ' planned with 10 % gives 1.1 × 20 = 22.0.
                lsng_over_man = (1 + (SectorStandards(m_row_joo("joo_sect"), 5) / 100)) * row_joo("toj_planlabman")
                lbl_effective_labour_limit.Text = Format(lsng_over_man, "##0.0")


        End Select

        lbltoj_ownlaballoc.Text = row_joo("toj_ownlaballoc")
        lbltoj_sublaballoc.Text = row_joo("toj_sublaballoc")
        lbltoj_totlaballoc.Text = row_joo("toj_totlaballoc")
        lbltoj_inefflabdelay.Text = row_joo("toj_inefflabdelay")
        ' Labour before overmanning is total allocated labour minus labour lost to delay; for
        ' example, 30 − 4 shows as 26.0.
        lsng_over_man = row_joo("toj_totlaballoc") - row_joo("toj_inefflabdelay")
        Lbl_effective_pre_overmanning.Text = Format(lsng_over_man, "##0.0")

        lbltoj_inefflabovermanning.Text = row_joo("toj_inefflabovermanning")
        lbltoj_efflab.Text = row_joo("toj_efflab")


        lbltoj_actbldcost.Text = Format(row_joo("toj_actbldcost"), "###,###,##0")
        lbltoj_actsitecost.Text = Format(row_joo("toj_actsitecost"), "###,###,##0")
        lbltoj_adjriskcost.Text = Format(row_joo("toj_adjriskcost"), "###,###,##0")
        lbltoj_penalty.Text = Format(row_joo("toj_penalty"), "###,###,##0")
        lbltoj_addlabcostom.Text = Format(row_joo("toj_addlabcostom"), "###,###,##0")
        lbltoj_addlabcostec.Text = Format(row_joo("toj_addlabcostec"), "###,###,##0")
        lbltoj_addlabtrainingcost.Text = Format(row_joo("toj_addlabtrainingcost"), "###,###,##0")
        lbltoj_addlabownlabpayoff.Text = Format(row_joo("toj_addlabownlabpayoff"), "###,###,##0")
        lbltoj_addlabsubpremium.Text = Format(row_joo("toj_addlabsubpremium"), "###,###,##0")


        lbltoj_prdname.Text = row_joo("toj_prdname")
        Dim ls_grading As String
        ' The grading label shows whatever ls_grading holds after Grade_Performance has been
        ' called with the project weighting.
        Grade_Performance("PRJ", 1, row_joo("toj_prjmanadjweighting"), ls_grading)
        lbl_prjoverallgrading.Text = ls_grading
        lbltoj_prjmansal.Text = Format(row_joo("toj_prjmansal"), "###,###,##0")
        ' In Format, the backslash makes % a literal sign instead of scaling by 100, so a bonus of
        ' 5 shows as "(5 %)".
        lbltoj_prjmanbonus.Text = "(" & Format(row_joo("toj_prjmanbonus"), "##0 \%") & ")"
        lbltoj_prjmanbonuscost.Text = Format(row_joo("toj_prjmanbonuscost"), "###,###,##0")
        lbltoj_prjmanrc.Text = Format(row_joo("toj_prjmanrc"), "###,###,##0")
        lbltoj_prjmanpc.Text = Format(row_joo("toj_prjmanpc"), "###,###,##0")
        lbltoj_prjmanreloc.Text = Format(row_joo("toj_prjmanreloc"), "###,###,##0")

        lbltoj_meaval.Text = Format(row_joo("toj_meaval"), "###,###,##0")
        lbltoj_bonusearlycomplete.Text = Format(row_joo("toj_bonusearlycomplete"), "###,###,##0")
        lbl_prjman_resignation.Text = ""
        ' Flag values 1 and 2 give a reason for resignation. Any other value leaves the label
        ' blank, as set just above.
        Select Case row_joo("toj_prjmanresflag")
            Case Is = 1
                lbl_prjman_resignation.Text = "Resigned at the end of the period due to disaffection"

            Case Is = 2
                lbl_prjman_resignation.Text = "Resigned at the end of the period due to being headhunted"

        End Select

        lbltoj_totval.Text = Format(row_joo("toj_totval"), "###,###,##0")
        lbltoj_totcost.Text = Format(row_joo("toj_totcost"), "###,###,##0")
        lbltoj_totprofit.Text = Format(row_joo("toj_totprofit"), "###,###,##0")

        lbl_per_percentage_profit.Text = ""
        ' The percentage is profit over cost; for example, 50,000 / 400,000 × 100 shows "(12.5 %
        ' of cost)". A zero cost skips both the text and the colour, so the label stays blank.
        If row_joo("toj_totcost") <> 0 Then
            lbl_per_percentage_profit.Text = "(" & Format(row_joo("toj_totprofit") / row_joo("toj_totcost") * 100, "##0.0") & " % of cost)"

            ' Loss shows red and any profit or break-even shows green.
            Select Case row_joo("toj_totprofit")
                Case Is < 0
                    lbl_per_percentage_profit.ForeColor = Color.Red
                Case Else
                    lbl_per_percentage_profit.ForeColor = Color.Green
            End Select
        End If
        lbltoj_actpercomp.Text = row_joo("toj_actpercomp")
        Select Case row_joo("toj_compsched")

            Case Is = "L"
                lbl_completion_schedule.Text = "(Late completing)"
                lbl_completion_schedule.ForeColor = Color.Red
            Case Is = "B"
                lbl_completion_schedule.Text = "(Behind schedule)"
                lbl_completion_schedule.ForeColor = Color.Red
            Case Is = "O"
                lbl_completion_schedule.Text = "(On schedule)"
                lbl_completion_schedule.ForeColor = Color.Green
            Case Is = "A"
                lbl_completion_schedule.Text = "(Ahead of schedule)"
                lbl_completion_schedule.ForeColor = Color.Green

        End Select
        lbltoj_cumulprofit.Text = Format(row_joo("toj_cumulprofit"), "###,###,##0")
        lbl_cumul_percentage_profit.Text = ""
        ' The same rule is applied to cumulative figures, guarded against a zero cumulative cost.
        If row_joo("toj_cumulcost") <> 0 Then
            lbl_cumul_percentage_profit.Text = "(" & Format(row_joo("toj_cumulprofit") / row_joo("toj_cumulcost") * 100, "##0.0") & " % of cost)"

            Select Case row_joo("toj_cumulprofit")
                Case Is < 0
                    lbl_cumul_percentage_profit.ForeColor = Color.Red
                Case Else
                    lbl_cumul_percentage_profit.ForeColor = Color.Green
            End Select

        End If

        Pan_Completion_Ratio.Visible = False
        ' The completion ratio panel appears only when the job is reported as 100 % complete.
        If row_joo("toj_actpercomp") = 100 Then
            lbltoj_compratio.Text = row_joo("toj_compratio")
            Pan_Completion_Ratio.Visible = True
        End If

        'Activate potential Drill-downs buttons. Irrelevant if cost is 0
        Btn_DD_Dc.Visible = False
        ' Each of these buttons is hidden first, so one that was shown for an earlier period does
        ' not stay visible. The Bid and Lats buttons are not changed here.
        Btn_DD_Bc.Visible = False
        Btn_DD_Sc.Visible = False
        Btn_DD_Rsk.Visible = False
        Btn_DD_Ildom.Visible = False
        Btn_DD_Ildce.Visible = False

        Btn_DD_Prj.Visible = False
        Btn_DD_Mv.Visible = False

        If row_joo("toj_descost") <> 0 Then
            Btn_DD_Dc.Visible = True
        End If

        If row_joo("toj_actbldcost") <> 0 Then
            Btn_DD_Bc.Visible = True
        End If

        If row_joo("toj_actsitecost") <> 0 Then
            Btn_DD_Sc.Visible = True
        End If

        If row_joo("toj_adjriskcost") <> 0 Then
            Btn_DD_Rsk.Visible = True
        End If

        If row_joo("toj_addlabcostom") <> 0 Then
            Btn_DD_Ildom.Visible = True
        End If

        If row_joo("toj_addlabcostec") <> 0 Then
            Btn_DD_Ildce.Visible = True
        End If

        ' The project drill-down depends on prd_num, the same value that was stored in m_prd_num
        ' for Btn_DD_Prj.
        If row_joo("prd_num") <> 0 Then
            Btn_DD_Prj.Visible = True
        End If

        If row_joo("toj_meaval") <> 0 Then
            Btn_DD_Mv.Visible = True
        End If

    End Sub
    
End Class
