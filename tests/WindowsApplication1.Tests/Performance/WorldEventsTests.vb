''' <summary>
''' The impact of world events (EiFrmTemAnaWe, "Assessing performance" menu of the measuring-performance
''' screen): the team's world events, filtered by period, category, job and nature, with each row's details.
''' </summary>
Public Class WorldEventsTests

    <Fact>
    Public Sub World_events_open_on_the_last_period_and_the_filters_narrow_them_showing_each_rows_details()
        Dim database = PerformanceScreens.History_Database()
        Ui.Run(Sub()
                   PerformanceScreens.Open_Measuring_Performance(database).Mnu_Assessing_Performance_We.PerformClick()
                   Ui.Pump()
                   Dim events = Ui.Open_Form(Of EiFrmTemAnaWe)()
                   ' The row with we_num 0 is not a world event: it is neither listed nor offered as a choice.
                   Assert.Equal({"[ALL]", "None", "103", "201"}, events.Cmb_Filter_Job.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
                   Assert.Equal("4", events.Cmb_Filter_Period.Text)
                   Assert.Equal({"201", "", ""}, PerformanceScreens.Column(events.Dgv_Results, "JobColumn"))
                   Assert.Equal("More subcontract labour had to be used.", events.txttwe_impactfurtherinfo.Text)
                   Assert.NotNull(events.ImagePictureBox.Image)

                   events.Cmb_Filter_Nature.SelectedItem = "Beneficial"
                   Assert.Equal({"Share price", "Job costs"}, PerformanceScreens.Column(events.Dgv_Results, "twe_impactcat"))
                   Assert.Equal("The share price rose by 1%.", events.txttwe_impactfurtherinfo.Text)
                   events.Dgv_Results.CurrentCell = events.Dgv_Results.Rows(1).Cells("twe_impactcat")
                   Assert.Equal("Site running costs were a little lower.", events.txttwe_impactfurtherinfo.Text)

                   events.Cmb_Filter_Nature.SelectedItem = "[ALL]"
                   events.Cmb_Filter_Period.SelectedItem = "[ALL]"
                   events.Cmb_Filter_Category.SelectedItem = "Job costs"
                   Assert.Equal({"3", "4"}, PerformanceScreens.Column(events.Dgv_Results, "PeriodColumn"))
                   events.Cmb_Filter_Job.SelectedItem = "None"
                   Assert.Equal({"Gas prices fell back after a mild autumn."}, PerformanceScreens.Column(events.Dgv_Results, "twe_impactdetail"))
               End Sub)
    End Sub

End Class
