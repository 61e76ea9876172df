''' <summary>
''' The procurement analysis (Assessing performance > Procurement): a period's procurement limits and the
''' team's bids, the rival companies' bids under six filters, and the tender report for the period or one job.
''' Data: TestData/job_analyses.sql.
''' </summary>
Public Class ProcurementAnalysisTests

    Private Shared Function Open_Procurement_Analysis() As EiFrmTemAnaProPerf
        Return JobAnalysesUi.Open_Analysis(Of EiFrmTemAnaProPerf)(Function(m) m.Mnu_Assessing_Performance_Pro)
    End Function

    <Fact>
    Public Sub The_procurement_analysis_shows_a_periods_limits_and_bids_filters_the_rival_bids_and_opens_a_job()
        Dim database = JobAnalysesUi.Create_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim analysis = Open_Procurement_Analysis()
                   Assert.Equal("4", analysis.Cmb_Filter_Period.Text)

                   ' Period 3: 8,000,000 + 1,000,000 - 500,000 capital base, three times that as the most
                   ' workload, less the 20,000,000 forward workload; 5 jobs at most less the 2 in progress.
                   analysis.Cmb_Filter_Period.SelectedItem = 3
                   Assert.Equal("2", analysis.lbltdg_initnumongoingjobs.Text)
                   Assert.Equal("5", analysis.lbltdg_maxnumongoingjobs.Text)
                   Assert.Equal("3", analysis.lbl_maxnumjobscanbewon.Text)
                   Assert.Equal("20,000,000", analysis.lbltdg_initfwdwrk.Text)
                   Assert.Equal("8,500,000", analysis.lbl_finalcapbseval.Text)
                   Assert.Equal("(3 x capital base)", analysis.lbl_timescapitalbase.Text)
                   Assert.Equal("25,500,000", analysis.lbl_maxworkload.Text)
                   Assert.Equal("5,500,000", analysis.lbl_valueofworkcanbewon.Text)

                   ' The team's bids submitted in period 3 (identified in period 2); job 106 was never bid.
                   Dim bids = analysis.Dgv_Pb.Rows.Cast(Of DataGridViewRow)().ToList()
                   Assert.Equal({104, 105}, bids.Select(Function(r) CInt(r.Cells("joo_jobnum").Value)).ToArray())
                   Assert.Equal({3, 3}, bids.Select(Function(r) CInt(r.Cells("bidding_period").Value)).ToArray())
                   Assert.Equal({9800000.0F, 2050000.0F}, bids.Select(Function(r) CSng(r.Cells("tji_bid").Value)).ToArray())
                   Assert.Equal({"Yes", "No"}, bids.Select(Function(r) CStr(r.Cells("procsuccessful").Value)).ToArray())
                   Assert.Equal({"No", "No"}, bids.Select(Function(r) CStr(r.Cells("bimmodelused").Value)).ToArray())

                   ' Rival bids: only the companies that bid up to the last period, under the six filters.
                   Ui.Click(analysis.lbl_choice_rb)
                   Assert.True(analysis.Pan_Rb.Visible)
                   Dim rivals = Function() JobAnalysesUi.Bound_Rows(analysis.DGV_Rb)
                   Assert.Equal({"Albion Civil Engineering", "Bouygnet Travaux"}, rivals().Select(Function(r) r("cd_name").ToString()).Distinct().ToArray())
                   Assert.Equal(5, rivals().Count)
                   analysis.Cmb_Filter_Company.SelectedItem = "Bouygnet Travaux"
                   Assert.Equal({101, 104, 105}, rivals().Select(Function(r) CInt(r("joo_jobnum"))).ToArray())
                   analysis.Cmb_Filter_Bidding_Period.SelectedIndex = analysis.Cmb_Filter_Bidding_Period.FindStringExact("3")
                   analysis.Cmb_Filter_Job.SelectedIndex = analysis.Cmb_Filter_Job.FindStringExact("105")
                   Assert.Equal({1950000.0F}, rivals().Select(Function(r) CSng(r("joob_bid"))).ToArray())
                   analysis.Cmb_Filter_Company.SelectedItem = "[ALL]"
                   analysis.Cmb_Filter_Bidding_Period.SelectedItem = "[ALL]"
                   analysis.Cmb_Filter_Job.SelectedItem = "[ALL]"
                   analysis.Cmb_Filter_Client.SelectedItem = "Northern Rail Partnership"
                   Assert.Equal({101}, rivals().Select(Function(r) CInt(r("joo_jobnum"))).ToArray())
                   analysis.Cmb_Filter_Client.SelectedItem = "[ALL]"
                   analysis.Cmb_Filter_Country.SelectedItem = "United Kingdom"
                   analysis.Cmb_Filter_Sector.SelectedItem = "Energy"
                   Assert.Equal({"Albion Civil Engineering", "Bouygnet Travaux"}, rivals().Select(Function(r) r("cd_name").ToString()).ToArray())

                   ' A bid's row offers the job's details, which open on that job.
                   Ui.Click(analysis.lbl_choice_pb)
                   analysis.Dgv_Pb.CurrentCell = analysis.Dgv_Pb.Rows(1).Cells(1)
                   Assert.Equal({"Display details for job 105", "Tender report for job 105"}, analysis.LB_Pb.Items.Cast(Of String)().ToArray())
                   analysis.LB_Pb.SelectedIndex = 0
                   Ui.Click(analysis.LB_Pb)
                   Dim details = Ui.Open_Form(Of EiFrmTemAnaJobInd)()
                   Assert.NotNull(details)
                   Assert.Equal(105, JobNumber)
                   Assert.StartsWith("Job 105 ", details.Text)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_tender_report_lists_each_jobs_bids_by_name_and_the_winner_for_the_period_or_one_job()
        Dim database = JobAnalysesUi.Create_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim analysis = Open_Procurement_Analysis()
                   analysis.Cmb_Filter_Period.SelectedItem = 3

                   ' The full report: every job offered in period 2, the team's own bid among the rivals'. Up to
                   ' the controller's year (period 8) other teams' bids stay hidden: team 2's bid for 104 is not listed.
                   analysis.Btn_Tender_Report.PerformClick()
                   Ui.Pump()
                   Dim report = Ui.Open_Form(Of EiFrmTemAnaProTen)()
                   Assert.Equal("Tender Report for period 3", report.Text)
                   Dim rows = JobAnalysesUi.Bound_Rows(report.Dgv_Results)
                   Dim bids_for = Function(job As Integer) rows.Where(Function(r) CInt(r("joo_jobnum")) = job And CInt(r("ad_bidnum")) <> 99).
                                                                Select(Function(r) String.Join("|", r("tem_name"), r("ad_knownbidder"), r("ad_bid"), r("ad_jobwon"))).ToArray()
                   Assert.Equal({"Albion Civil Engineering|Yes|9,900,000|No",
                                 "Bouygnet Travaux|No|9,950,000|No",
                                 "Redbrick Construction|Yes|9,800,000|Yes"}, bids_for(104))
                   ' No team won 105, so the rival that did is marked.
                   Assert.Equal({"Albion Civil Engineering|Yes|2,100,000|No",
                                 "Bouygnet Travaux|No|1,950,000|Yes",
                                 "Redbrick Construction|Yes|2,050,000|No"}, bids_for(105))
                   Assert.Empty(bids_for(106))
                   Assert.Equal({104, 105, 106}, rows.Where(Function(r) CInt(r("ad_bidnum")) = 99).Select(Function(r) CInt(r("joo_jobnum"))).ToArray())
                   report.Close()

                   ' One job's report from a bid's row: its bids only, without the closing row.
                   analysis.Dgv_Pb.CurrentCell = analysis.Dgv_Pb.Rows(1).Cells(1)
                   analysis.LB_Pb.SelectedIndex = 1
                   Ui.Click(analysis.LB_Pb)
                   report = Ui.Open_Form(Of EiFrmTemAnaProTen)()
                   Assert.Equal("Tender Report for job 105", report.Text)
                   rows = JobAnalysesUi.Bound_Rows(report.Dgv_Results)
                   Assert.Equal({"Albion Civil Engineering", "Bouygnet Travaux", "Redbrick Construction"}, rows.Select(Function(r) r("tem_name").ToString()).ToArray())
                   Assert.Equal("105", rows(0)("joo_jobnum_disp"))
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
