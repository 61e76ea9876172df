''' <summary>
''' The jobs analysis (Assessing performance > Job): the jobs identified under six filters, the jobs won
''' (summary, risk cost, risk delay, retentions), a row's job details, and the charts of the jobs won.
''' Data: TestData/job_analyses.sql.
''' </summary>
Public Class JobsAnalysisTests

    ''' <summary>
    ''' The lambda chooses which item of the "Assessing performance" menu Open_Analysis clicks; here
    ''' it is the job item.
    ''' </summary>
    Private Shared Function Open_Jobs_Analysis() As EiFrmTemAnaJobPerf
        Return JobAnalysesUi.Open_Analysis(Of EiFrmTemAnaJobPerf)(Function(m) m.Mnu_Assessing_Performance_Job)
    End Function

    ''' <summary>
    ''' The numbers are read in grid order, and Assert.Equal on arrays compares position by
    ''' position, so the filter tests check the order of the jobs as well as which ones are listed.
    ''' </summary>
    Private Shared Function Job_Numbers(ByVal analysis As EiFrmTemAnaJobPerf) As Integer()
        Return analysis.DGV_Aji.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("joo_jobnum_aji").Value)).ToArray()
    End Function

    <Fact>
    Public Sub The_jobs_won_show_profit_risk_cost_and_delay_and_retentions_and_a_row_opens_the_job()
        Dim database = JobAnalysesUi.Create_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim analysis = Open_Jobs_Analysis()

                   ' Summary: the last period's cumulative profit as a % of cumulative cost (101: -20,000 on 800,000).
                   Assert.True(analysis.Pan_Jw_Sum.Visible)
                   ' Bound_Rows gives the DataRowViews behind the grid, so the typed column values
                   ' are compared instead of the cell texts.
                   Dim summary = JobAnalysesUi.Bound_Rows(analysis.Dgv_Jw_Sum)
                   Assert.Equal({101, 102, 103, 104}, summary.Select(Function(r) CInt(r("joo_jobnum"))).ToArray())
                   Assert.Equal({-2.5F, 12.5F, 12.5F, 0F}, summary.Select(Function(r) CSng(r("ad_cumulprofitpercost"))).ToArray())
                   ' Job 104 has 0 in every measure and is described as about to start, because it
                   ' has no period of work yet.
                   Assert.Equal({2, 1, 2, 0}, summary.Select(Function(r) CInt(r("ad_npp"))).ToArray())
                   Assert.Equal("About to start", summary(3)("ad_perdesc"))

                   ' Risk cost: job 101 set 20,000 + 4,000 contingency; the risk that struck cost 30,000 (125 %).
                   analysis.LB_Jw.SelectedIndex = 1
                   Assert.True(analysis.Pan_Jw_Rac.Visible)
                   Dim risks = JobAnalysesUi.Bound_Rows(analysis.Dgv_Jw_Rac)
                   Dim totals_101 = risks.Single(Function(r) CInt(r("joo_jobnum")) = 101 And r("joor_desc").ToString() = "JOB TOTALS")
                   Assert.Equal("24,000", totals_101("tdr_contingency"))
                   Assert.Equal("30,000", totals_101("tojr_adjriskcost"))
                   ' 125 % is the 30,000 cost of the risk that struck, divided by the 24,000 total
                   ' contingency.
                   Assert.Equal("125 %", totals_101("ad_adjriskcostpercont"))

                   ' Risk delay: the same risk in the delay view, struck in period 3 with a 5 % delay.
                   analysis.LB_Jw.SelectedIndex = 2
                   Assert.True(analysis.Pan_Jw_Rcd.Visible)
                   ' Single requires exactly one struck risk among all the delay rows of the jobs
                   ' won.
                   Dim struck = JobAnalysesUi.Bound_Rows(analysis.DGV_Jw_Rcd).Single(Function(r) r("ad_riskstruck").ToString() = "Yes")
                   Assert.Equal("3", struck("tojr_per_disp"))
                   Assert.Equal("5.0 %", struck("tojr_adjjobdelay"))

                   ' Retentions: measured value x client retention % per period; half repaid in the completion period.
                   ' 101: 390,000 and 380,000 at 5 % = 38,500; 102: 2,250,000 at 3 % = 67,500; 103: 1,800,000 and
                   ' 1,900,000 at 5 % = 185,000. Repaid: 19,250 + 33,750 + 92,500.
                   analysis.LB_Jw.SelectedIndex = 3
                   Assert.True(analysis.Pan_Jw_ra.Visible)
                   Dim retentions = JobAnalysesUi.Bound_Rows(analysis.DGV_Jw_Ret)
                   ' The row with ad_per 9997 carries a job's held and repaid sums; for job 101
                   ' that is 38,500 held and half of it, 19,250, repaid.
                   Dim job_101 = retentions.Single(Function(r) CInt(r("joo_jobnum")) = 101 And CInt(r("ad_per")) = 9997)
                   Assert.Equal("38,500", job_101("ad_retheld"))
                   Assert.Equal("19,250", job_101("ad_retrepaid"))
                   Dim overall = retentions.Single(Function(r) CInt(r("joo_jobnum")) = 9999 And CInt(r("ad_per")) = 9997)
                   ' The overall row adds up the three jobs: 38,500 + 67,500 + 185,000 = 291,000
                   ' held and 19,250 + 33,750 + 92,500 = 145,500 repaid.
                   Assert.Equal("291,000", overall("ad_retheld"))
                   Assert.Equal("145,500", overall("ad_retrepaid"))

                   ' A row offers the job's details, which open on that job.
                   analysis.LB_Jw.SelectedIndex = 0
                   ' Making row 3, job 104, the current row rebuilds the row's list box, whose
                   ' first item names that job.
                   analysis.Dgv_Jw_Sum.CurrentCell = analysis.Dgv_Jw_Sum.Rows(3).Cells(0)
                   Assert.Equal("Display details for job 104", analysis.LB_Jw_Sum.Items(0))
                   analysis.LB_Jw_Sum.SelectedIndex = 0
                   ' The list box click opens the job details and sets the global JobNumber to the
                   ' chosen job, which the following assertions check.
                   Ui.Click(analysis.LB_Jw_Sum)
                   Dim details = Ui.Open_Form(Of EiFrmTemAnaJobInd)()
                   Assert.NotNull(details)
                   Assert.Equal(104, JobNumber)
                   Assert.StartsWith("Job 104 ", details.Text)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_filters_list_the_jobs_identified_in_each_state_country_and_client()
        Dim database = JobAnalysesUi.Create_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim analysis = Open_Jobs_Analysis()
                   ' Clicking the label shows the identified jobs panel; with every filter at
                   ' "[ALL]" all six jobs are listed.
                   Ui.Click(analysis.lbl_choice_aji)
                   Assert.True(analysis.Pan_Aji.Visible)
                   Assert.Equal({101, 102, 103, 104, 105, 106}, Job_Numbers(analysis))

                   ' Each change of a filter refreshes the grid at once, with no further click
                   ' needed before the grid is read.
                   analysis.Cmb_Filter_Status.SelectedItem = "Completed (late)"
                   Assert.Equal({101}, Job_Numbers(analysis))
                   analysis.Cmb_Filter_Status.SelectedItem = "Completed (on time)"
                   Assert.Equal({102}, Job_Numbers(analysis))
                   ' Only job 102 is listed at this point, so row 0 is that job's row.
                   Assert.Equal("Yes", analysis.DGV_Aji.Rows(0).Cells("bimmodelused").Value)
                   analysis.Cmb_Filter_Status.SelectedItem = "Completed (early)"
                   Assert.Equal({103}, Job_Numbers(analysis))
                   analysis.Cmb_Filter_Status.SelectedItem = "Procurement successful"
                   ' The successful procurements are the four jobs won, the same jobs as in the
                   ' summary.
                   Assert.Equal({101, 102, 103, 104}, Job_Numbers(analysis))
                   analysis.Cmb_Filter_Status.SelectedItem = "Procurement not successful"
                   Assert.Equal({105}, Job_Numbers(analysis))

                   ' The filters combine.
                   analysis.Cmb_Filter_Status.SelectedItem = "[ALL]"
                   ' The status filter is set back to "[ALL]" first, so only the country limits
                   ' this list.
                   analysis.Cmb_Filter_Countrys.SelectedItem = "Netherlands"
                   Assert.Equal({103, 106}, Job_Numbers(analysis))
                   analysis.Cmb_Filter_Status.SelectedItem = "No attempt made to procure"
                   Assert.Equal({106}, Job_Numbers(analysis))
                   analysis.Cmb_Filter_Status.SelectedItem = "[ALL]"
                   analysis.Cmb_Filter_Countrys.SelectedItem = "[ALL]"
                   analysis.Cmb_Filter_Clients.SelectedItem = "Anglia Water Services"
                   analysis.Cmb_Filter_Size.SelectedItem = "Small"
                   ' The client filter and the size filter both apply, which leaves only job 105.
                   Assert.Equal({105}, Job_Numbers(analysis))
                   ' Size goes back to "[ALL]" while the client filter stays set, so job 104 must
                   ' match the client, the type and the sector together.
                   analysis.Cmb_Filter_Size.SelectedItem = "[ALL]"
                   analysis.Cmb_Filter_Type.SelectedItem = "DB"
                   analysis.Cmb_Filter_Sector.SelectedItem = "Energy"
                   Assert.Equal({104}, Job_Numbers(analysis))
               End Sub)
    End Sub

    <Fact>
    Public Sub The_charts_draw_one_series_per_ticked_measure_over_the_jobs_won_with_the_table_below()
        Dim database = JobAnalysesUi.Create_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim analysis = Open_Jobs_Analysis()
                   analysis.Mnu_Graphical_Analysis.PerformClick()
                   Ui.Pump()
                   Dim charts = Ui.Open_Form(Of EiFrmTemAnaJobPerfGra)()

                   ' Two % measures as bars: the bid markups and the profit on cost of each job won.
                   charts.CLB_Parameters.SetItemChecked(0, True)
                   charts.CLB_Parameters.SetItemChecked(1, True)
                   ' Ticking the measures draws nothing by itself; the bar icon click builds one
                   ' column series for each ticked measure.
                   Ui.Click(charts.PICB_Bar)
                   Assert.True(charts.Pan_Display.Visible)
                   Dim chart = charts.Chart_Results
                   Assert.Equal({"% markup in the bid", "% profit actually made"}, chart.Series.Select(Function(s) s.Name).ToArray())
                   Assert.All(chart.Series, Sub(s) Assert.Equal(DataVisualization.Charting.SeriesChartType.Column, s.ChartType))
                   Assert.Equal({" 101", " 102", " 103", " 104"}, chart.Series(1).Points.Select(Function(p) CStr(p.XValue)).ToArray())
                   Assert.Equal({8.0F, 14.0F, 10.0F, 6.0F}, chart.Series(0).Points.Select(Function(p) CSng(p.YValues(0))).ToArray())
                   Assert.Equal({-2.5F, 12.5F, 12.5F, 0F}, chart.Series(1).Points.Select(Function(p) CSng(p.YValues(0))).ToArray())
                   ' Both ticked measures are percentages, so the Y axis gets the common "%"
                   ' title.
                   Assert.Equal("%", chart.ChartAreas(0).AxisY.Title)
                   ' The table: job numbers, then one row per measure.
                   Assert.Equal({101, 102, 103, 104}, Enumerable.Range(1, 4).Select(Function(c) CInt(charts.DGV_Results.Rows(0).Cells(c).Value)).ToArray())
                   Assert.Equal({"-2.5 %", "12.5 %", "12.5 %", "0.0 %"}, Enumerable.Range(1, 4).Select(Function(c) CStr(charts.DGV_Results.Rows(5).Cells(c).Value)).ToArray())

                   ' Adding the profit in money, as lines: three series and no common unit for the axis.
                   charts.CLB_Parameters.SetItemChecked(2, True)
                   ' The line click redraws every series with the third measure added, replacing
                   ' the earlier column series.
                   Ui.Click(charts.PICB_Line)
                   Assert.Equal(3, chart.Series.Count)
                   Assert.All(chart.Series, Sub(s) Assert.Equal(DataVisualization.Charting.SeriesChartType.Line, s.ChartType))
                   ' Job 101's −20,000 profit is the −2.5 % of its 800,000 cost shown in the
                   ' percentage series.
                   Assert.Equal({-20000.0F, 250000.0F, 400000.0F, 0F}, chart.Series(2).Points.Select(Function(p) CSng(p.YValues(0))).ToArray())
                   ' Mixing a money measure with percentage measures leaves the axis title empty.
                   Assert.Equal("", chart.ChartAreas(0).AxisY.Title)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_charts_ask_for_between_one_and_four_measures()
        Dim database = JobAnalysesUi.Create_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Dim analysis = Open_Jobs_Analysis()
                   analysis.Mnu_Graphical_Analysis.PerformClick()
                   Ui.Pump()
                   Dim charts = Ui.Open_Form(Of EiFrmTemAnaJobPerfGra)()

                   ' With nothing ticked, the bar click raises the first of the two messages.
                   Ui.Click(charts.PICB_Bar)
                   ' Ticking items 0 to 4 selects five measures, one more than the limit, so the
                   ' line click raises the second message.
                   For i = 0 To 4
                       charts.CLB_Parameters.SetItemChecked(i, True)
                   Next
                   Ui.Click(charts.PICB_Line)
                   Assert.Equal({"You must select between 1 and 4 parameters", "You must select between 1 and 4 parameters"}, Ui.Messages)
                   ' Neither click draws anything, so the display panel stays hidden and the chart
                   ' has no points.
                   Assert.False(charts.Pan_Display.Visible)
                   Assert.Empty(charts.Chart_Results.Series.SelectMany(Function(s) s.Points))
               End Sub)
    End Sub

End Class
