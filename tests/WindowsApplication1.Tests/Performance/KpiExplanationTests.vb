''' <summary>
''' The KPI explanations that a click on a KPI column header of the measuring-performance screen opens:
''' how each KPI was worked out period by period against its period-4 benchmark.
''' </summary>
Public Class KpiExplanationTests

    <Fact>
    Public Sub The_period_4_figure_is_the_benchmark_and_later_periods_show_their_multiple_of_it()
        Dim database = PerformanceScreens.Period_5_Database()
        Ui.Run(Sub()
                   Dim screen = PerformanceScreens.Open_Measuring_Performance(database)
                   PerformanceScreens.Click_Column_Header(screen.Dgv_Results_Pi, 5)
                   Dim grid = Ui.Open_Form(Of EiFrmTemKPIDOpt)().DGV_Results
                   ' Cumulative operating profit over cumulative turnover (0 while there is no turnover), e.g.
                   ' -597,648 / 18,897,728 at period 4 and 800,000 / 30,000,000 at period 5. A rise from a
                   ' negative benchmark is a multiple above 1: (0.0267 + 0.0316) / 0.0316 + 1.
                   Assert.Equal({"0.0000", "0.0000", "-0.1388", "-0.0316", "0.0267"}, PerformanceScreens.Column(grid, "ad_cumulopturnoverratio"))
                   Assert.Equal({"", "", "", "YES", ""}, PerformanceScreens.Column(grid, "ad_benchmark"))
                   Assert.Equal({"", "", "", "", "2.8432"}, PerformanceScreens.Column(grid, "ad_multofbenchmark"))
                   Assert.Equal({"", "", "", "355", "500"}, PerformanceScreens.Column(grid, "ad_kpiweighting"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Each_KPI_column_header_opens_the_explanation_of_that_KPI_with_its_figures_for_period_5()
        ' KPI grid column, the explanation it opens, and one figure of that explanation's period-5 row.
        Dim explanations = {
            (3, GetType(EiFrmTemKPIDTur), "ad_avgturnovereachyear", "24,000,000"),          ' 30,000,000 cumulative / 5 periods * 4
            (4, GetType(EiFrmTemKPIDGpt), "ad_cumulgpturnoverratio", "0.0733"),             ' 2,200,000 / 30,000,000
            (5, GetType(EiFrmTemKPIDOpt), "ad_opperturnoverinperiod", "12.59 %"),           ' 1,397,648 / 11,102,272
            (6, GetType(EiFrmTemKPIDCv), "ad_cvperchangeinperiod", "8.45 %"),               ' 13,309,324 to 14,434,223
            (7, GetType(EiFrmTemKPIDCe), "ad_averagecapitalbaseeachperiod", "64.8 %"),      ' (0 + 55 + 90 + 99 + 80) / 5
            (8, GetType(EiFrmTemKPIDCc), "ad_kpichange", "30"),                             ' rating 350 after 320
            (9, GetType(EiFrmTemKPIDFw), "ad_valwrkprogressedinperiod", "11,100,000"),      ' 21,590,460 after bidding - 10,490,460 at the end
            (10, GetType(EiFrmTemKPIDFm), "ad_marginwrkprogressedinperiod", "582,790"),     ' 1,682,790 after bidding - 1,100,000 at the end
            (11, GetType(EiFrmTemKPIDSp), "ad_chgduetowe", "1.75 %"),                       ' world events 1.5 % + 0.25 %
            (12, GetType(EiFrmTemKPIDCli), "ad_kpichange", "14")}                           ' rating 300 after 286
        Dim database = PerformanceScreens.Period_5_Database()
        Ui.Run(Sub()
                   Dim screen = PerformanceScreens.Open_Measuring_Performance(database)
                   For Each kpi In explanations
                       PerformanceScreens.Click_Column_Header(screen.Dgv_Results_Pi, kpi.Item1)
                       Dim explanation = Application.OpenForms.Cast(Of Form).Single(Function(f) f.GetType() Is kpi.Item2)
                       Dim grid = Ui.All_Controls(explanation).OfType(Of DataGridView).Single()
                       Assert.Equal(5, grid.Rows.Count)
                       Assert.Equal(kpi.Item4, grid.Rows(4).Cells(kpi.Item3).FormattedValue)
                       explanation.Close()
                   Next
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
