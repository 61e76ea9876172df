Imports System.IO

''' <summary>
''' The team menu's "Industry information" screens: timeframe, market trend, industry parameters (in each
''' mode its callers set), global economic outlook, news headlines and countries. Data: TestData/industry.sql.
''' </summary>
Public Class IndustryInformationTests

    ''' <summary>
    ''' Builds the database from the shared history.sql, then industry.sql, then any extra SQL, each
    ''' joined by a line feed. Extra SQL comes last, so a test can add rows to the base data. The
    ''' function is Friend so that HistoryTests can use the same data.
    ''' </summary>
    Friend Shared Function Industry_Database(Optional ByVal extraSql As String = "") As String
        Return TestDatabase.Create(TestDatabase.Test_Data("history.sql") & vbLf & TestDatabase.Test_Data("industry.sql") & vbLf & extraSql)
    End Function

    ''' <summary>
    ''' Reads a cell as text with Nothing as "", taking a column name or an index.
    ''' </summary>
    Private Shared Function Cell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Object) As String
        Return If(grid.Rows(row).Cells(column).Value, "").ToString()
    End Function

    <Fact>
    Public Sub The_timeframe_lists_the_periods_marks_the_current_one_and_says_who_is_in_charge_and_who_competes()
        Dim database = Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Industry_Information_Tf.PerformClick()
                   Ui.Pump()
                   Dim grid = Ui.Open_Form(Of EiFrmTemIiTf)().DGV_Results
                   ' There is one row per period, and only the fifth row (period 5) is marked
                   ' "Yes" as current.
                   Assert.Equal(12, grid.Rows.Count)
                   Assert.Equal({"", "", "", "", "Yes", "", "", "", "", "", "", ""}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ad_curper").Value.ToString()).ToArray())
                   ' Periods 1-4 were run by the previous management; rivals are simulated up to period 8 (par_ctly).
                   Assert.Equal("2024 Q4", Cell(grid, 3, "per_yearqtr"))
                   ' Row 3 is period 4, the last one run by the previous team; row 4 is period 5,
                   ' the current team's first.
                   Assert.Equal("Previous management team", Cell(grid, 3, "ad_whoisincharge"))
                   Assert.Equal("Current management team", Cell(grid, 4, "ad_whoisincharge"))
                   ' Row 7 (period 8) is the last with simulated rivals; from row 8 (period 9) the
                   ' rivals are the other teams.
                   Assert.Equal("Computer simulated rival companies", Cell(grid, 7, "ad_rivalcompforwork"))
                   Assert.Equal("Other teams in the competition", Cell(grid, 8, "ad_rivalcompforwork"))
               End Sub)
    End Sub

    <Fact>
    Public Sub The_economic_outlook_shows_its_picture_and_the_countries_show_the_selected_profile_and_flag()
        Dim database = Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Industry_Information_Eo.PerformClick()
                   Ui.Pump()
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemIiEo)().GeoPictureBox.Image)

                   menu.Mnu_Industry_Information_Cou.PerformClick()
                   Ui.Pump()
                   Dim countries = Ui.Open_Form(Of EiFrmTemDspAllCou)()
                   Assert.Equal(3, countries.Dgv_Results.Rows.Count)
                   ' On opening, the countries screen shows the first row's profile; making row 1
                   ' current and pumping changes the profile and loads a flag.
                   Assert.Equal("Home market with stable public spending.", countries.lblcou_profile.Text)
                   countries.Dgv_Results.CurrentCell = countries.Dgv_Results.Rows(1).Cells("cou_name")
                   Ui.Pump()
                   Assert.Equal("Large transport and energy programmes.", countries.lblcou_profile.Text)
                   Assert.NotNull(countries.Pic_country_flag.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_market_trend_charts_the_work_on_offer_by_sector_and_counts_the_jobs_by_client()
        Dim database = Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Industry_Information_Mt.PerformClick()
                   Ui.Pump()
                   Dim trend = Ui.Open_Form(Of EiFrmTemIiMt)()
                   Dim series = trend.Chart_Sec.Series
                   ' Five stacked sector series over periods 1 to 9 (current period 5 + 4).
                   Assert.Equal({"IND", "B&C", "TRA", "ENE", "W&S"}, series.Select(Function(s) s.Name).ToArray())
                   ' Nine points per series: the current period 5 plus four.
                   Assert.Equal(9, series(0).Points.Count)
                   ' Amount of work (m): period 2 has 3m industrial, 6m building, 9m energy; period 5 2m water.
                   Assert.Equal(3.0, series(0).Points(1).YValues(0))
                   Assert.Equal(6.0, series(1).Points(1).YValues(0))
                   Assert.Equal(9.0, series(3).Points(1).YValues(0))
                   Assert.Equal(2.0, series(4).Points(4).YValues(0))
                   ' A sector with no work in a period still has a point, with value zero.
                   Assert.Equal(0.0, series(2).Points(1).YValues(0))
                   ' 18 is the period-2 total, 3 + 6 + 9, which the percentages below divide by.
                   Assert.Equal("18", trend.DGV_Sec.Rows(7).Cells(2).Value)

                   ' % of the market in period 2: 3, 6 and 9 of 18.
                   trend.LB_Sec_Type.SelectedIndex = 1
                   ' Percentages are rounded to whole numbers: 3/18 = 16.7 gives 17, 6/18 = 33.3
                   ' gives 33, and 9/18 gives 50.
                   Assert.Equal({17.0, 33.0, 0.0, 50.0, 0.0}, series.Select(Function(s) CDbl(s.Points(1).YValues(0))).ToArray())
                   ' UK only leaves France's energy job out: 3 and 6 of 9.
                   trend.LB_Sec_Cou.SelectedIndex = 1
                   ' With the country filter the total becomes 9, so 3/9 = 33.3 gives 33, 6/9 =
                   ' 66.7 gives 67, and energy drops to 0.
                   Assert.Equal({33.0, 67.0, 0.0, 0.0, 0.0}, series.Select(Function(s) CDbl(s.Points(1).YValues(0))).ToArray())

                   ' By client: jobs on offer per client per period, clients in name order; then one sector.
                   Click(trend.lbl_choice_cli)
                   ' The label has no PerformClick, so Click simulates the mouse; the client panel
                   ' then replaces the sector one.
                   Assert.True(trend.Pan_Cli.Visible)
                   Dim clients = trend.DGV_Cli
                   ' The client rows start at row 2, after two heading rows, and column 0 holds
                   ' the name.
                   Assert.Equal({"Anglia Water Services", "Rhone Energie", "Thames Commercial Estates"}, Enumerable.Range(2, clients.Rows.Count - 2).Select(Function(r) Cell(clients, r, 0)).ToArray())
                   ' Columns 3 to 6 hold the first client's job counts for the periods shown;
                   ' column 1 of each client row is its country.
                   Assert.Equal({"1", "0", "0", "1"}, {3, 4, 5, 6}.Select(Function(c) Cell(clients, 2, c)).ToArray())
                   Assert.Equal("France", Cell(clients, 3, 1))
                   trend.LB_Cli_Type.SelectedIndex = 2
                   ' Sector choice 2 leaves the two heading rows and a single client row.
                   Assert.Equal(3, clients.Rows.Count)
                   Assert.Equal("Thames Commercial Estates", Cell(clients, 2, 0))
                   Assert.Equal("1", Cell(clients, 2, 3))
               End Sub)
    End Sub

    ''' <summary>Opens the parameters screen in a mode as its callers do (decision screens' Key information menus).</summary>
    Private Shared Function Open_Parameters(ByVal mode As String) As EiFrmTemIiPar
        ' Sets the mode global that the parameters screen reads on load, then rebuilds its default
        ' instance the same way Show_Details does, so the new mode is the one loaded.
        g_mode_string(1, 1) = mode
        Global.WindowsApplication1.My.MyProject.Forms.EiFrmTemIiPar.Close()
        Global.WindowsApplication1.My.MyProject.Forms.EiFrmTemIiPar = Nothing
        Global.WindowsApplication1.My.MyProject.Forms.EiFrmTemIiPar.Show()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemIiPar)()
    End Function

    <Fact>
    Public Sub The_industry_parameters_open_on_the_tab_of_each_mode_with_the_teams_figures()
        Dim database = Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Industry_Information_Ip.PerformClick()
                   Ui.Pump()
                   Dim parameters = Ui.Open_Form(Of EiFrmTemIiPar)()
                   Dim panels = Function() {parameters.FinancePanel.Visible, parameters.OverheadPanel.Visible, parameters.ProductionPanel.Visible, parameters.Pan_Job.Visible}
                   ' Opened from the team menu, only the finance panel shows.
                   Assert.Equal({True, False, False, False}, panels())
                   Assert.Equal(Format(2000000, "###,###,##0"), parameters.lbltii_overdraftlimit.Text)
                   Assert.Equal("10", parameters.lbltii_capbsedeprate.Text)
                   Assert.Equal("10% and 30%", parameters.lbltii_bustpaidback.Text)

                   parameters = Open_Parameters("OVH")
                   ' Each mode shows exactly one panel: OVH overheads, PRO production and JOB the
                   ' job panel.
                   Assert.Equal({False, True, False, False}, panels())
                   Assert.Equal({"Marketing", "Head Office", "QHSE", "Measurement"}, parameters.DGV_Results_Ovh.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()).ToArray())
                   Assert.Equal("10", parameters.OverheadMaxSecondaryChargeLabel.Text)

                   parameters = Open_Parameters("PRO")
                   Assert.Equal({False, False, True, False}, panels())
                   Assert.Equal({"High", "Medium", "Low"}, parameters.DGV_Results_Risk.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()).ToArray())
                   Assert.Equal("6", parameters.lbltii_maxnumongoingjobs.Text)

                   parameters = Open_Parameters("JOB")
                   Assert.Equal({False, False, False, True}, panels())
                   Assert.Equal({"Industrial", "Building and Commercial"}, parameters.DGV_Results_Ol.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()).ToArray())
                   Assert.Equal({"10", "15", "20"}, {parameters.lbltii_ohcomprecruittraincost.Text, parameters.lbltii_ohcomppayoffcost.Text, parameters.lbltii_ohcompreloccost.Text})

                   Dim listed As New List(Of String)
                   For Each button In {parameters.Btn_By_Client, parameters.Btn_By_Country}
                       ' The dialog handler is registered before each click, so it is in place
                       ' when the dialog opens. It records the dialog's name and the row count of
                       ' its single grid, then closes it so the loop can go on. Single fails if
                       ' the dialog holds other than one grid.
                       Ui.OnDialog(Sub(dialog)
                                       listed.Add(dialog.Name & " " & Ui.All_Controls(dialog).OfType(Of DataGridView)().Single().Rows.Count)
                                       dialog.Close()
                                   End Sub)
                       button.PerformClick()
                   Next
                   ' Both lists hold three rows, matching the three clients and three countries of
                   ' the data.
                   Assert.Equal({"EiFrmTemDspAllCli 3", "EiFrmTemDspAllCou 3"}, listed.ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub The_news_lists_the_periods_with_headlines_and_shows_four_headlines_a_page()
        Dim database = Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Industry_Information_Nh.PerformClick()
                   Ui.Pump()
                   Dim news = Ui.Open_Form(Of EiFrmTemIiNh)()
                   ' Only periods that have headlines are listed, and the screen opens on the
                   ' latest of them.
                   Assert.Equal({"Period 3", "Period 5"}, news.Cmb_Periods.Items.Cast(Of String).ToArray())
                   Assert.Equal("Period 5", news.Cmb_Periods.Text)
                   Assert.Equal("2025 Q1", news.lbl_yearqtr.Text)
                   Assert.Equal("Jan - Mar", news.lbl_months.Text)
                   Assert.Equal({"ECONOMY", "MARKETS", "TECHNOLOGY", "ENERGY"}, {news.lbl_category_1.Text, news.lbl_category_2.Text, news.lbl_category_3.Text, news.lbl_category_4.Text})
                   Assert.Equal("Gas prices fall back.", news.lbl_headline_4.Text)
                   Assert.NotNull(news.Pic_1.Image)
                   ' Six headlines make two pages.
                   Assert.Equal({True, True, False, False}, {news.lbl_page_1.Visible, news.lbl_page_2.Visible, news.lbl_page_3.Visible, news.lbl_page_4.Visible})

                   Click(news.lbl_page_2)
                   ' Page 2 holds the remaining two headlines, so headline panels 3 and 4 hide.
                   Assert.Equal({"WEATHER", "FINANCE"}, {news.lbl_category_1.Text, news.lbl_category_2.Text})
                   Assert.Equal({True, True, False, False}, {news.Pan_Headline_1.Visible, news.Pan_Headline_2.Visible, news.Pan_Headline_3.Visible, news.Pan_Headline_4.Visible})

                   ' Changing period reloads months and headlines, and this period's headlines fit
                   ' on one page, so the page 2 label hides.
                   news.Cmb_Periods.SelectedIndex = 0
                   Assert.Equal("Jul - Sep", news.lbl_months.Text)
                   Assert.Equal("Site wages rise faster than inflation.", news.lbl_headline_2.Text)
                   Assert.False(news.lbl_page_2.Visible)
               End Sub)
    End Sub

End Class
