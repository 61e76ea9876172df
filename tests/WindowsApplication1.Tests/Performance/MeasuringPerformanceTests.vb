''' <summary>
''' The measuring-performance screen (EiFrmTemAnaMp, team menu "Measuring performance"): the KPI tab,
''' the performance summary of the history against the periods since, and the focus areas.
''' </summary>
Public Class MeasuringPerformanceTests

    <Fact>
    Public Sub The_KPI_tab_lists_the_ratings_per_period_and_the_summary_compares_the_periods_since_the_history()
        ' Period_5_Database loads the history, performance and period-5 rows into a file named
        ' AB_T1P6.dat, so period 5 has been run and the screen sees five periods.
        Dim database = PerformanceScreens.Period_5_Database()
        Ui.Run(Sub()
                   Dim screen = PerformanceScreens.Open_Measuring_Performance(database)
                   Assert.Empty(Ui.Messages)
                   Assert.True(screen.Pan_Kpi.Visible)
                   Dim kpis = screen.Dgv_Results_Pi
                   ' Column reads each row's formatted text, top row first, so these arrays follow
                   ' the grid order of base periods 1 to 5.
                   Assert.Equal({"1", "2", "3", "4", "5"}, PerformanceScreens.Column(kpis, "tpr_baseper"))
                   ' The four history periods come first, and only period 5 belongs to the early
                   ' years.
                   Assert.Equal({"History", "History", "History", "History", "Early Years"}, PerformanceScreens.Column(kpis, "per_status"))
                   Assert.Equal({"1867", "2719", "2854", "3722", "3950"}, PerformanceScreens.Column(kpis, "tpr_totalrating"))

                   ' Ui.Click calls the protected OnClick, because the label used as a tab has no
                   ' PerformClick; showing the summary hides the KPI panel.
                   Ui.Click(screen.lbl_choice_ps)
                   Assert.True(screen.Pan_Ps.Visible)
                   Assert.False(screen.Pan_Kpi.Visible)
                   Assert.True(screen.Pan_Sh.Visible)
                   ' The rise in company value is shown as a whole percentage: 14,434,223 minus
                   ' 13,309,324 is 1,124,899, and that divided by 13,309,324 is about 8.45 %,
                   ' which shows as (+8%).
                   Assert.Equal("END OF PERIOD 5", screen.lbl_sheop.Text)
                   ' Company value 14,434,223 at the end of period 5 against 13,309,324 at the end of the history.
                   Assert.Equal("(+8%)", screen.lbleyo_inccompval.Text)

                   ' The focus areas open on the overheads panel, which lists the three
                   ' departments in this order.
                   screen.Btn_Fi.PerformClick()
                   Assert.True(screen.Pan_Fi_Ovh.Visible)
                   Assert.Equal({"Head Office", "QHSE", "Measurement"}, PerformanceScreens.Column(screen.Dgv_Results_Ovh1, "ad_ohdesc"))
                   ' Choosing another focus area swaps the panels, so only one focus panel shows
                   ' at a time.
                   screen.LB_Fi.SelectedItem = "Client Relationships"
                   Assert.True(screen.ClientFilterPanel.Visible)
                   Assert.False(screen.Pan_Fi_Ovh.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub While_period_5_is_decided_the_summary_shows_the_history_only()
        ' Without performance_period5.sql the file keeps its default name AB_T1P5.dat, and period
        ' 5 is still being decided.
        Dim database = PerformanceScreens.History_Database()
        Ui.Run(Sub()
                   Dim screen = PerformanceScreens.Open_Measuring_Performance(database)
                   Assert.Equal({"1", "2", "3", "4"}, PerformanceScreens.Column(screen.Dgv_Results_Pi, "tpr_baseper"))
                   Ui.Click(screen.lbl_choice_ps)
                   Assert.True(screen.Pan_Ps.Visible)
                   ' No period has been run since the history, so the summary panel stays hidden
                   ' and only the history figures are filled.
                   Assert.False(screen.Pan_Sh.Visible)
                   ' The forward workload at the end of period 4.
                   Assert.Equal("21,590,460", screen.lblhist_fwdwrk.Text)
               End Sub)
    End Sub

End Class
