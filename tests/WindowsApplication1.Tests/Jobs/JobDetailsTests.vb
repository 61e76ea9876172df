Imports System.IO

''' <summary>
''' Job details (EiFrmTemAnaJobInd) as its callers open it (JobNumber set, a fresh default instance shown), the
''' screens it opens for the job, and its "?" drill-downs for the chosen period. Data: TestData/job_details.sql.
''' </summary>
Public Class JobDetailsTests

    ''' <summary>
    ''' Every test in the class calls this before Ui.Run and hands the returned string to
    ''' Session.Open_Database inside its Ui.Run body, so each test opens the database made from
    ''' job_details.sql.
    ''' </summary>
    Private Shared Function Job_Details_Database() As String
        Return TestDatabase.Create(TestDatabase.Test_Data("job_details.sql"))
    End Function

    ''' <summary>What every caller does (EiFrmTemAnaJobPerf, EiFrmTemAnaProPerf, EiFrmTemDecPro, ...): set JobNumber, then show a new job screen.</summary>
    Private Shared Function Open_Job(ByVal job As Integer) As EiFrmTemAnaJobInd
        ' The global JobNumber has to be set before the screen is shown, since that is how the
        ' callers tell a new job screen which job to load.
        JobNumber = job
        ' Closing the My.Forms default instance and setting it to Nothing drops the previous
        ' screen, so the access in Show creates a new instance whose Load runs for the new job;
        ' without these two steps a second Open_Job in the same test would show the form already
        ' loaded for the earlier job.
        Global.WindowsApplication1.My.MyProject.Forms.EiFrmTemAnaJobInd.Close()
        Global.WindowsApplication1.My.MyProject.Forms.EiFrmTemAnaJobInd = Nothing
        Global.WindowsApplication1.My.MyProject.Forms.EiFrmTemAnaJobInd.Show()
        ' Pumping lets the work queued by Show and Load finish before the open form is looked up
        ' and returned.
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemAnaJobInd)()
    End Function

    ''' <summary>Enters the progress grid's row of a company period, as a click on that row does.</summary>
    Private Shared Sub Choose_Period(ByVal job As EiFrmTemAnaJobInd, ByVal period As Integer)
        ' Single throws when no row, or more than one row, holds that company period, so a wrong
        ' period fails here. Setting CurrentCell moves the grid's current row as a click would,
        ' and the labels then follow the chosen period.
        Dim row = job.Dgv_Results_Jp.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("ad_compper").Value) = period)
        job.Dgv_Results_Jp.CurrentCell = row.Cells("ad_jobper")
        Ui.Pump()
    End Sub

    ''' <summary>
    ''' PerformClick does nothing on a hidden button, so a hidden "?" would otherwise surface as a
    ''' missing form; the assertion reports the button's name instead. The form of type T that the
    ''' click opened is then fetched after pumping.
    ''' </summary>
    Private Shared Function Opened(Of T As Form)(ByVal button As Button) As T
        Assert.True(button.Visible, button.Name & " is not shown")
        button.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of T)()
    End Function

    ''' <summary>
    ''' The row is found the same way as in Choose_Period, so a missing or duplicated period throws
    ''' rather than yielding an empty string, and the cell's value is compared as text such as "25
    ''' %".
    ''' </summary>
    Private Shared Function Cell(ByVal job As EiFrmTemAnaJobInd, ByVal period As Integer, ByVal column As String) As String
        Return CStr(job.Dgv_Results_Jp.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("ad_compper").Value) = period).Cells(column).Value)
    End Function

    <Fact>
    Public Sub Job_details_show_the_summary_the_progress_per_period_and_the_chosen_period_with_its_project_manager()
        Dim database = Job_Details_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim job = Open_Job(103)
                   Assert.Empty(Ui.Messages)
                   ' No message box may be raised while the screen loads, and the title carries
                   ' the job number and its state.
                   Assert.Equal("Job 103  (In progress)", job.Text)

                   ' The summary labels belong to the panel that this label click shows, so it
                   ' comes before they are read.
                   Click(job.lbl_choice_js)
                   Assert.Equal("United Kingdom", job.lblcou_name.Text)
                   Assert.Equal("Design and Build", job.lbljoo_typedesc.Text)
                   ' Both rows are read in grid order, so the assertion checks order as well as
                   ' the values.
                   Assert.Equal({"No", "Yes"}, job.RrDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("bim_cost_reduction").Value)))
                   Assert.Equal("Ingenieurburo Kraft", job.lblcod_name_bid.Text)
                   Assert.Equal("400,000", job.lbltji_oncost.Text)
                   Assert.Equal("8,761,000", job.BidLabel.Text)
                   Assert.Equal("Job won", job.lbl_bidding_result.Text)
                   Assert.True(job.Pan_Bid_Ratios.Visible)
                   Assert.Equal("54,756", job.lbl_valratio.Text)

                   ' Planned periods 1 to 4 of a job identified in period 1 fall in company periods 3 to 6.
                   Click(job.lbl_choice_jp)
                   ' The four planned periods give exactly four progress rows, one for each
                   ' company period from 3 to 6.
                   Assert.Equal(4, job.Dgv_Results_Jp.Rows.Count)
                   Assert.Equal("25 %", Cell(job, 3, "ad_planpercomp"))
                   Assert.Equal("Past", Cell(job, 3, "ad_status"))
                   Assert.Equal("38.5", Cell(job, 3, "ad_efflab"))
                   Assert.Equal("5.5 %", Cell(job, 3, "ad_profitpercost"))        ' 103,400 / 1,896,600
                   Assert.Equal("16.3 %", Cell(job, 4, "ad_profitpercost"))       ' 349,700 / 2,150,300
                   Assert.Equal("11.2 %", Cell(job, 4, "ad_cumulprofitpercost"))  ' 453,100 / 4,046,900
                   ' Period 5 is the company's current period, so period 6 after it has no status
                   ' text, while period 3 before it is "Past".
                   Assert.Equal("Current", Cell(job, 5, "ad_status"))
                   Assert.Equal("2 planned periods left", Cell(job, 5, "ad_compstatus"))
                   Assert.Equal("", Cell(job, 6, "ad_status"))

                   ' Choosing period 4 refills the period labels, including the project manager of
                   ' that period.
                   Choose_Period(job, 4)
                   Assert.Equal("Aisling Byrne", job.lbltoj_prdname.Text)
                   Assert.Equal("44.0", job.lbl_effective_labour_limit.Text)      ' 40 planned + the Energy sector's 10 %
                   Assert.Equal("44.2", job.Lbl_effective_pre_overmanning.Text)   ' 46 allocated - 1.8 lost by delays
                   Assert.Equal("good", job.lbl_prjoverallgrading.Text)           ' weighting 6.5
                   Assert.Equal("(16.3 % of cost)", job.lbl_per_percentage_profit.Text)
                   Assert.Equal("", job.lbl_prjman_resignation.Text)

                   ' Going back to period 3 changes the manager and the grading, which shows that
                   ' the labels follow the last chosen row and are not only filled once at load.
                   Choose_Period(job, 3)
                   Assert.Equal("Graham Lowe", job.lbltoj_prdname.Text)
                   Assert.Equal("poor", job.lbl_prjoverallgrading.Text)           ' weighting 4
                   Assert.Equal("Resigned at the end of the period due to disaffection", job.lbl_prjman_resignation.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_client_the_consultant_the_project_manager_and_the_bid_open_from_the_job_details()
        Dim database = Job_Details_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim job = Open_Job(103)
                   ' The project manager button opens the manager of the chosen period, so period
                   ' 3 is chosen first; the drill-down then shows the name in upper case.
                   Choose_Period(job, 3)
                   Assert.Equal("GRAHAM LOWE", Opened(Of EiFrmTemDspIndPrj)(job.Btn_DD_Prj).lbl_current.Text)

                   ' The client and consultant buttons are on the summary panel, so it is shown
                   ' before they are clicked.
                   Click(job.lbl_choice_js)
                   Assert.Equal("SEVERN POWER GENERATION", Opened(Of EiFrmTemDspIndCli)(job.Btn_Client_Details).lbl_current.Text)
                   Assert.Equal("INGENIEURBURO KRAFT", Opened(Of EiFrmTemDspIndCon)(job.Btn_Design_Consultant_Details).lbl_current.Text)

                   Dim bid = Opened(Of EiFrmTemDspIndBid)(job.Btn_DD_Bid)
                   Assert.Equal("Viewing the Bid for Job 103", bid.Text)
                   ' The bid drill-down works to the unit, 8,760,960, while the summary label
                   ' above shows 8,761,000.
                   Assert.Equal("340,000", bid.lbl_risk_contingency.Text)         ' 160,000 + 180,000
                   Assert.Equal("400,000", bid.lbl_oncost.Text)                   ' + 60,000 for the project manager
                   Assert.Equal("8,760,960", bid.Lbl_bid_submitted.Text)          ' (7,712,000 + 400,000) * 1.08
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_completed_job_shows_its_final_period_a_lost_bid_its_reason_and_an_unbid_job_only_its_details()
        Dim database = Job_Details_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   ' Job 101 finished late in period 4, so that row's status reads "Completed
                   ' late" and there are no planned labour figures.
                   Dim job = Open_Job(101)
                   Choose_Period(job, 4)
                   Assert.Equal("Completed late", Cell(job, 4, "ad_compstatus"))
                   Assert.Equal("n/a", job.lbl_planned_labour.Text)
                   Assert.Equal("(Late completing)", job.lbl_completion_schedule.Text)
                   Assert.True(job.Pan_Completion_Ratio.Visible)
                   Assert.Equal("2", job.lbltoj_compratio.Text)
                   ' Period 3 is before completion, so choosing it hides the completion ratio
                   ' panel again.
                   Choose_Period(job, 3)
                   Assert.False(job.Pan_Completion_Ratio.Visible)

                   ' Open_Job closes the previous job screen, so the variable is replaced by the
                   ' screen for the new job.
                   job = Open_Job(104)
                   Assert.Equal("Job lost due to 'A rival bid of 4,592,000 was lower than yours.'", job.lbl_bidding_result.Text)
                   ' A lost bid has no bid ratios, no progress choice and no main menu, as the
                   ' following assertions check.
                   Assert.False(job.Pan_Bid_Ratios.Visible)
                   Assert.False(job.lbl_choice_jp.Visible)
                   Assert.False(job.Menu_Main.Visible)

                   ' Job 105 shows its summary panel but not the procurement part inside it.
                   job = Open_Job(105)
                   Assert.True(job.JsPanel.Visible)
                   Assert.False(job.Pan_Js_Proc.Visible)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_build_cost_drill_down_shows_the_expected_cost_what_changed_it_and_the_actual_cost()
        Dim database = Job_Details_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim job = Open_Job(102)
                   Choose_Period(job, 4)
                   ' Opened first checks that the "?" is visible, then returns the build cost
                   ' drill-down for the chosen job and period.
                   Dim bc = Opened(Of EiFrmTemDDBc)(job.Btn_DD_Bc)
                   Assert.Equal("Build Cost for Job 102 in Period 4", bc.Text)
                   Assert.Equal("48.0", bc.lbltoj_efflab.Text)
                   Assert.Equal("40,000", bc.lbljoo_estbldcostratio.Text)
                   Assert.Equal("0.600", bc.lbltoj_compratio.Text)
                   ' The expected cost equals the effective labour times the cost ratio: 48.0 ×
                   ' 40,000 = 1,920,000.
                   Assert.Equal("1,920,000", bc.lbltoj_expbldcost.Text)
                   ' The net change is +0.5 − 1.5 − 0.5 = −1.5, and a reduction in cost is shown
                   ' on a green background.
                   Assert.Equal("-1.5", bc.lbltoj_expbldcostaff.Text)
                   Assert.Equal(System.Drawing.Color.Green, bc.lbltoj_expbldcostaff.BackColor)
                   ' Period 4's non-zero changes only, by affector: 1 (+0.5), 3 (-1.5), 101 (-0.5).
                   Assert.Equal("Understaffing of the head office department increases build costs by 0.5% " & g_crlf_single &
                                "Design consultant expertise reduces build costs by 1.5% " & g_crlf_single &
                                "The investment in Modular Systems Ltd reduces build costs by 0.5% ", bc.lbl_adjustments.Text)
                   Assert.Equal("1,891,200", bc.lbltoj_actbldcost.Text)   ' 1,920,000 less 1.5 %
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_question_mark_opens_the_screens_own_job_after_another_screen_changed_the_job_number()
        Dim database = Job_Details_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim job = Open_Job(102)
                   Choose_Period(job, 4)
                   JobNumber = 0   ' what the procurement screen's "Full Tender Report" leaves
                   ' The title still names job 102 although JobNumber is now 0, so the "?" button
                   ' takes the job from its own screen and not from the global.
                   Assert.Equal("Build Cost for Job 102 in Period 4", Opened(Of EiFrmTemDDBc)(job.Btn_DD_Bc).Text)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub Each_question_mark_opens_its_drill_down_for_the_chosen_period_and_the_menu_opens_the_risk_delays()
        Dim database = Job_Details_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim job = Open_Job(102)
                   ' Period 3 had no risk cost and no idle labour at completion, so those have no "?".
                   Choose_Period(job, 3)
                   Assert.False(job.Btn_DD_Rsk.Visible)
                   Assert.False(job.Btn_DD_Ildce.Visible)

                   Choose_Period(job, 4)
                   ' The title is checked on the same form through a second Open_Form lookup, so
                   ' the Lats drill-down stays open after the click.
                   Assert.Equal("51", Opened(Of EiFrmTemDDLats)(job.Btn_DD_Lats).lbltoj_totlaballoc.Text)
                   Assert.Equal("Labour Allocated To Site for Job 102 in Period 4", Ui.Open_Form(Of EiFrmTemDDLats).Text)

                   Dim dc = Opened(Of EiFrmTemDDDc)(job.Btn_DD_Dc)
                   Assert.Equal("Design Cost for Job 102 in Period 4", dc.Text)
                   Assert.Equal("0.404", dc.lbl_propjobcompleted.Text)    ' 2,424,000 earned / 6,000,000 bid
                   Assert.Equal("80,000", dc.lbltoj_descost.Text)

                   Assert.Equal("Build Cost for Job 102 in Period 4", Opened(Of EiFrmTemDDBc)(job.Btn_DD_Bc).Text)

                   Dim sc = Opened(Of EiFrmTemDDSc)(job.Btn_DD_Sc)
                   Assert.Equal("Site Cost for Job 102 in Period 4", sc.Text)
                   Assert.Equal("Regional labour shortages increases site costs by 1.0% ", sc.lbl_adjustments.Text)
                   ' 257,550 equals 255,000 plus the 1.0 % regional shortage adjustment.
                   Assert.Equal("257,550", sc.lbltoj_actsitecost.Text)

                   Dim mv = Opened(Of EiFrmTemDDMv)(job.Btn_DD_Mv)
                   Assert.Equal("Measured Value for Job 102 in Period 4", mv.Text)
                   Assert.Equal("Project manager expertise increases job value by 2.0% " & g_crlf_single &
                                "Completing the job before the end of the period reduces job value by 1.0% ", mv.lbl_ev_adjustments.Text)
                   Assert.Equal("Understaffing of the measurement department reduces job value by 0.5% ", mv.lbl_av_adjustments.Text)
                   ' 2,411,880 equals the 2,424,000 earned less the 0.5 % measurement department
                   ' reduction.
                   Assert.Equal("2,411,880", mv.lbltoj_meaval.Text)

                   Dim om = Opened(Of EiFrmTemDDAlcildom)(job.Btn_DD_Ildom)
                   Assert.Equal("Cost Of Ineffective Labour Due To Overmanning for Job 102 in Period 4", om.Text)
                   Assert.Equal("3,000", om.lbl_costinefflabonsiteeachperiod.Text)   ' 12,000 a year / 4
                   Assert.Equal("7,500", om.lbltoj_addlabcostom.Text)                 ' 2.5 overmanning * 3,000

                   Dim ce = Opened(Of EiFrmTemDDAlcildce)(job.Btn_DD_Ildce)
                   Assert.Equal("Cost Of Ineffective Labour Due To Completing Job 102 Early In Period 4", ce.Text)
                   Assert.Equal("0.400", ce.lbl_projobleft.Text)             ' 1 - completion ratio 0.6
                   Assert.Equal("19.2", ce.lbl_ineffective_lab_left.Text)    ' 48 effective labour * 0.4
                   Assert.Equal("57,600", ce.lbltoj_addlabcostec.Text)       ' 19.2 * 3,000

                   ' Tom Okafor is job 102's project manager in period 4, the period still chosen.
                   Assert.Equal("TOM OKAFOR", Opened(Of EiFrmTemDspIndPrj)(job.Btn_DD_Prj).lbl_current.Text)

                   ' Risk cost: the job's risks with their contingencies, and the job totals.
                   Dim risk = Opened(Of EiFrmTemAnaJobIndRsk)(job.Btn_DD_Rsk)
                   Assert.True(risk.Pan_Cst.Visible)
                   ' The first row of the cost grid is the risk that struck; 90,000 spent against
                   ' a 40,000 contingency gives 225 %.
                   Dim struck = risk.Dgv_Results_Cost.Rows.Cast(Of DataGridViewRow).First()
                   Assert.Equal("Yes", struck.Cells("ad_riskstruck_c").Value)
                   Assert.Equal("225 %", struck.Cells("ad_adjriskcostpercont").Value)   ' 90,000 / 40,000
                   ' Single fails if the totals row is missing or repeated; the job total of 90 %
                   ' is 90,000 spent on a 100,000 contingency.
                   Dim totals = risk.Dgv_Results_Cost.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("joor_desc_c").Value) = "JOB TOTALS")
                   Assert.Equal("100,000", totals.Cells("tdr_contingency_c").Value)
                   Assert.Equal("90 %", totals.Cells("ad_adjriskcostpercont").Value)

                   ' The menu's risk analysis opens on the delays, without the total rows.
                   job.Mnu_Risk_Analysis.PerformClick()
                   Ui.Pump()
                   ' The menu opens the same form type again, so the form is fetched afresh and
                   ' not reused from the "?" drill-down.
                   risk = Ui.Open_Form(Of EiFrmTemAnaJobIndRsk)()
                   Assert.True(risk.Pan_del.Visible)
                   Assert.Equal({"Clashes with existing utilities", "Late delivery of structural steelwork"},
                                risk.DGV_Results_Delay.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("joor_desc_d").Value)).Where(Function(d) d <> ""))
                   Assert.Equal("9.8 %", risk.DGV_Results_Delay.Rows(0).Cells("tojr_adjjobdelay").Value)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
