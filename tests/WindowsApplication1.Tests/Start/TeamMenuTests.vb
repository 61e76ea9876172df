''' <summary>The team menu the opening screen shows: the team's details, status, points and background.</summary>
Public Class TeamMenuTests

    <Fact>
    Public Sub The_team_menu_shows_the_team_its_status_points_and_background()
        Dim database = TestDatabase.Create()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   ' These labels come from team 1's rows in base.sql.
                   Assert.Equal("1", menu.lbltem_num.Text)
                   Assert.Equal("Redbrick Construction", menu.lbltem_name.Text)
                   Assert.Equal("Northgate Business School", menu.lbltem_sponsor.Text)
                   Assert.Equal("Leeds", menu.lbltem_loc.Text)
                   Assert.Equal("Helen Carter", menu.lbltem_contactname.Text)
                   Assert.Equal("h.carter@northgate.example", menu.lbltem_emailaddr.Text)
                   Assert.StartsWith("Laura Bennett" & vbCrLf & "James Osei", menu.lbl_management_team.Text)
                   ' The status follows from the current period 5 and the early years not yet
                   ' being complete.
                   Assert.Equal("Making decisions for period 5 in the early years", menu.lbl_status.Text)
                   ' The expected points are read from the file: the rating of the latest base
                   ' period, formatted with "###,###" and a " points" suffix.
                   Assert.Equal(Format(CSng(TestDatabase.Scalar(database, "select tpr_totalrating from teams_performance_ratings where tem_num = 1 order by tpr_baseper desc limit 1")), "###,###") & " points", menu.lbl_position.Text)
                   ' The year and quarter are read from the period table rather than written here,
                   ' so the check holds for whatever base.sql holds.
                   Assert.Contains("formed at the start of period 1, " & TestDatabase.Scalar(database, "select per_yearqtr from period where per_per = 1").ToString() & ".", menu.lbl_background.Text)
                   Assert.Contains("since the beginning of period 5, " & TestDatabase.Scalar(database, "select per_yearqtr from period where per_per = 5").ToString() & ".", menu.lbl_background.Text)

                   ' The company structure panel replaces the main panel, and its close button
                   ' brings the main panel back.
                   menu.Btn_Company_Structure.PerformClick()
                   Assert.True(menu.Pan_Company_Structure.Visible)
                   Assert.False(menu.Pan_Main.Visible)
                   menu.Btn_Close_Company_Structure.PerformClick()
                   Assert.True(menu.Pan_Main.Visible)
                   Assert.False(menu.Pan_Company_Structure.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Closing_the_team_menu_ends_the_program()
        Dim database = TestDatabase.Create()
        Ui.Run(Sub()
                   ' Closing the team menu must leave no form open once the queued events have
                   ' run.
                   Session.Open_Database(database).Close()
                   Ui.Pump()
                   Assert.Empty(Application.OpenForms)
               End Sub)
    End Sub

    <Fact>
    Public Sub Once_the_early_years_are_complete_the_menu_shows_the_decision_history_without_tools()
        ' Setting tem_eycomp to 1 marks the early years as complete for team 1.
        Dim database = TestDatabase.Create("update teams set tem_eycomp = 1 where tem_num = 1;")
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Assert.Equal("The early years have been completed", menu.lbl_status.Text)
                   Assert.Equal("Decision history", menu.Mnu_Making_Decisions.Text)
                   ' Available is checked rather than Visible, because it reflects the item's own
                   ' setting even when its menu is not dropped down.
                   Assert.False(menu.Mnu_Making_Decisions_Tools.Available)
                   ' With the early years complete, the last period becomes 5, where the opening
                   ' test sees 4.
                   Assert.Equal(5, g_tem_last_per)
               End Sub)
    End Sub

End Class
