''' <summary>
''' The "?" buttons of financial performance: each opens its drill-down for the period chosen in the grid.
''' </summary>
Public Class DrillDownTests

    <Fact>
    Public Sub The_company_value_drill_down_shows_the_changes_and_net_change_of_the_chosen_period()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Financial_Performance(database)
                   ' Row index 2 is period 3, the period every drill-down below reports.
                   Enter_Row(screen.Dgv_Op_Sum, 2)
                   ' Index 1 is the page that carries the company value button, as the asset list
                   ' in the next test shows.
                   screen.LB_Op.SelectedIndex = 1
                   Ui.Pump()
                   screen.Btn_DD_Cv.PerformClick()
                   Ui.Pump()
                   Dim drill_down = Ui.Open_Form(Of EiFrmTemDDCv)()
                   Assert.Equal("Company Value Analysis in period 3", drill_down.Text)
                   ' Period 3: recovered from the bust investment 100,000 + returns 18,000 + net operating
                   ' profit -416,695 - dividend 100,000 - depreciation 299,539 - ceased investments 400,000.
                   Assert.Equal("-1,098,234", drill_down.lbl_netchg.Text)
                   Assert.Equal("13,514,070", drill_down.lbl_curcompval.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Each_question_mark_button_opens_its_drill_down_for_the_chosen_period()
        ' Period 3 gets the few figures it lacks for every button to show.
        Dim database = Financial_Database("update teams_status set tsf_bonusearlycomplete = 20000, tsf_retrepaid = 15000," &
                                          " tsf_corptaxpaid = 5000, tsf_overdraftint = 800 where tem_num = 1 and tsf_per = 3;")
        Ui.Run(Sub()
                   Dim screen = Open_Financial_Performance(database)
                   Enter_Row(screen.Dgv_Op_Sum, 2)
                   ' The two groups sit on different LB_Op pages: the summary buttons on index 0
                   ' and the asset buttons on index 1.
                   Dim summary = {screen.Btn_DD_Mv, screen.Btn_DD_Ecb, screen.Btn_DD_Cst, screen.Btn_DD_Reth, screen.Btn_DD_Retr,
                                  screen.Btn_DD_Ovh, screen.Btn_DD_Corp, screen.Btn_DD_Ci, screen.Btn_DD_Oi, screen.Btn_DD_Fw}
                   Dim assets = {screen.Btn_DD_Ifd, screen.Btn_DD_Mrict, screen.Btn_DD_Ce, screen.Btn_DD_Ir, screen.Btn_DD_Cv}
                   ' opens lines up with buttons index by index, summary first and then assets.
                   ' Several buttons share a form, such as the first three, which all open
                   ' EiFrmTemDDPa.
                   Dim opens = {GetType(EiFrmTemDDPa), GetType(EiFrmTemDDPa), GetType(EiFrmTemDDPa), GetType(EiFrmTemDDRet), GetType(EiFrmTemDDRet),
                                GetType(EiFrmTemDDOvh), GetType(EiFrmTemDDCorp), GetType(EiFrmTemDDCi), GetType(EiFrmTemDDCi), GetType(EiFrmTemDDFw),
                                GetType(EiFrmTemDDIfd), GetType(EiFrmTemDDMrict), GetType(EiFrmTemDDCe), GetType(EiFrmTemDDIr), GetType(EiFrmTemDDCv)}
                   Dim buttons = summary.Concat(assets).ToArray()
                   For i = 0 To buttons.Length - 1
                       screen.LB_Op.SelectedIndex = If(i < summary.Length, 0, 1)
                       Ui.Pump()
                       ' The button's name is the failure message, so a hidden button is named.
                       Assert.True(buttons(i).Visible, buttons(i).Name)
                       buttons(i).PerformClick()
                       Ui.Pump()
                       Dim form_type = opens(i)
                       ' Single by exact type fails if the form did not open or if two copies are
                       ' open, which is why each form is closed before the next click.
                       Dim drill_down = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is form_type)
                       ' Lower-cased so that the title's capitalisation does not matter.
                       Assert.EndsWith("period 3", drill_down.Text.ToLower())
                       drill_down.Close()
                   Next

                   ' The project accounts drill-down opens a job's details.
                   screen.LB_Op.SelectedIndex = 0
                   Ui.Pump()
                   screen.Btn_DD_Mv.PerformClick()
                   Ui.Pump()
                   Dim accounts = Ui.Open_Form(Of EiFrmTemDDPa)()
                   ' Row 0 is job 101.
                   Enter_Row(accounts.DGV_Results, 0)
                   Assert.Equal("Display details for job 101", accounts.LB_Options_Job_Details.Items(0))
                   ' The job details option opens the row's job and leaves its number in
                   ' JobNumber.
                   Ui.Click(accounts.LB_Options_Job_Details)
                   Assert.Equal(101, JobNumber)
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemAnaJobInd)())
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
