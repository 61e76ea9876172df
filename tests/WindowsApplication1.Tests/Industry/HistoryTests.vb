''' <summary>
''' Clients, consultants and project managers: the client list, each one's own details, the three history
''' screens of the measuring-performance menu and their gradings. Data: TestData/industry.sql, where team 1
''' won job 201 for Anglia Water Services (consultant 1; project managers Graham Lowe, who was poached in
''' period 3, then Sarah Whitfield), bid too low for Thames Commercial Estates' job 202 and made no bid
''' for Rhone Energie's job 203.
''' </summary>
Public Class HistoryTests

    ''' <summary>
    ''' Reads one cell as text and turns Nothing into "". The column may be a name or an index,
    ''' because Cells accepts both; the gradings grids are read by index 0 and 1.
    ''' </summary>
    Private Shared Function Cell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Object) As String
        Return If(grid.Rows(row).Cells(column).Value, "").ToString()
    End Function

    ''' <summary>
    ''' Reads every row of one column, with the same Nothing-to-"" rule. The blank rows that close
    ''' each block in the history grids therefore come back as "".
    ''' </summary>
    Private Shared Function Column(ByVal grid As DataGridView, ByVal name As Object) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) If(r.Cells(name).Value, "").ToString()).ToArray()
    End Function

    ''' <summary>Shows one of the details screens as its callers do, after setting the global it reads.</summary>
    Private Shared Function Show_Details(Of T As Form)(ByVal name As String) As T
        ' Finds the named default-instance property of My.Forms by reflection. The details screens
        ' read a global (g_cli_name, g_cod_num, g_prd_num) when they load, so the current instance
        ' must be discarded.
        Dim forms = Global.WindowsApplication1.My.MyProject.Forms
        Dim member = forms.GetType().GetProperty(name)
        CType(member.GetValue(forms), Form).Close()
        ' Setting the default instance to Nothing makes the next read of the property build a
        ' fresh form. Without this, Show would reuse the form loaded for the previous global
        ' value.
        member.SetValue(forms, Nothing)
        ' Showing the new instance runs its load code, which reads the global set just before the
        ' call.
        CType(member.GetValue(forms), Form).Show()
        Ui.Pump()
        Return Ui.Open_Form(Of T)()
    End Function

    ''' <summary>
    ''' Clicks the team menu's measuring-performance item and returns the screen it opens. The
    ''' client, consultant and project-manager history menus hang off that screen.
    ''' </summary>
    Private Shared Function Measuring_Performance(ByVal menu As EiFrmTemMnu) As EiFrmTemAnaMp
        menu.Mnu_Measuring_Performance.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemAnaMp)()
    End Function

    <Fact>
    Public Sub The_client_list_shows_each_relationship_and_filters_by_country_and_restrictions()
        ' Uses the industry data set from IndustryInformationTests, so all these screens read the
        ' same clients, jobs and people.
        Dim database = IndustryInformationTests.Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Industry_Information_Cli.PerformClick()
                   Ui.Pump()
                   Dim list = Ui.Open_Form(Of EiFrmTemDspAllCli)()
                   Dim grid = list.Dgv_Results
                   ' Relationships: Anglia 1 (identified) + 5 (won) + 4.7 (project managers) = 10.7, Rhone 1,
                   ' Thames 1 - 3 (bid too low) = -2.
                   Assert.Equal({"Anglia Water Services", "Rhone Energie", "Thames Commercial Estates"}, Column(grid, "cli_name"))
                   ' Scores traced through the client gradings below: 10.7 falls in the sixth
                   ' band, fairly good. 1 is in "from 0 to under 10", satisfactory. -2 is in "from
                   ' -10 to under 0", poor.
                   Assert.Equal({"fairly good", "satisfactory", "poor"}, Column(grid, "current_relationship"))
                   Assert.Equal({"", "6", "7"}, Column(grid, "from_per"))
                   ' On opening, the profile label shows the first row's client.
                   Assert.Equal("A regulated utility.", list.lblcli_profile.Text)

                   ' Restriction filter 1 drops the first client; its details screen hides the
                   ' restrictions panel, while the third client's shows it.
                   list.Cmb_Filter_Restrictions.SelectedIndex = 1
                   Assert.Equal({"Rhone Energie", "Thames Commercial Estates"}, Column(grid, "cli_name"))
                   Assert.Equal({"satisfactory", "poor"}, Column(grid, "current_relationship"))
                   ' The filters combine: the country choice narrows the restricted list to one
                   ' client.
                   list.Cmb_Filter_Countrys.SelectedItem = "United Kingdom"
                   Assert.Equal({"Thames Commercial Estates"}, Column(grid, "cli_name"))
                   ' Setting restrictions back to 0 keeps the country filter, so the two United
                   ' Kingdom clients remain.
                   list.Cmb_Filter_Restrictions.SelectedIndex = 0
                   Assert.Equal({"Anglia Water Services", "Thames Commercial Estates"}, Column(grid, "cli_name"))
                   ' The profile label follows the current row only after the selection change is
                   ' pumped.
                   grid.CurrentCell = grid.Rows(1).Cells("cli_name")
                   Ui.Pump()
                   Assert.Equal("A commercial developer.", list.lblcli_profile.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_clients_details_show_its_restrictions_when_they_apply_and_its_history()
        Dim database = IndustryInformationTests.Industry_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   ' The details screen reads g_cli_name when it loads, so the global must be set
                   ' before Show_Details.
                   g_cli_name = "Thames Commercial Estates"
                   Dim details = Show_Details(Of EiFrmTemDspIndCli)("EiFrmTemDspIndCli")
                   ' The header shows the client's name in capitals.
                   Assert.Equal("THAMES COMMERCIAL ESTATES", details.lbl_current.Text)
                   Assert.Equal("Private developer", details.lblcli_type.Text)
                   Assert.True(details.Pan_Client_Restrictions.Visible)
                   Assert.Equal({"7", "fairly good"}, {details.lblcli_procrelper.Text, details.lblcli_procreldesc.Text})
                   Assert.True(details.Pan_History.Visible)
                   Dim grid = details.Dgv_Results
                   Assert.Equal("poor", Cell(grid, 0, "cli_reldesc"))
                   Assert.Equal("202", Cell(grid, 1, "joo_jobnum_disp"))
                   ' The history grid pairs each factor (ad_reldesc1) with the graded size of its
                   ' effect (ad_reldesc2); the first two rows carry neither.
                   Assert.Equal({"", "", "Medium job identified in period 2", "Job lost, and uncompetitive low bid submitted"}, Column(grid, "ad_reldesc1"))
                   Assert.Equal({"", "", "small improvement", "reasonable deterioration"}, Column(grid, "ad_reldesc2"))

                   g_cli_name = "Anglia Water Services"
                   ' A second Show_Details is needed, because the form shown earlier keeps the
                   ' data it loaded for the first name.
                   details = Show_Details(Of EiFrmTemDspIndCli)("EiFrmTemDspIndCli")
                   Assert.False(details.Pan_Client_Restrictions.Visible)
                   Assert.Equal("fairly good", Cell(details.Dgv_Results, 0, "cli_reldesc"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Consultant_and_project_manager_details_show_their_history_or_that_they_have_not_been_used()
        Dim database = IndustryInformationTests.Industry_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   g_cod_num = 1
                   Dim consultant = Show_Details(Of EiFrmTemDspIndCon)("EiFrmTemDspIndCon")
                   Assert.Equal("CARTER DESIGN PARTNERSHIP", consultant.lbl_current.Text)
                   Assert.Equal("noticeable", consultant.lbl_bimexperience.Text)
                   Assert.True(consultant.Pan_History.Visible)
                   ' Effects on job 201's build cost from period 3: sector expertise -0.3, location +0.1; no BIM.
                   Dim grid = consultant.Dgv_Results
                   ' The effect sizes come from the consultant scale: -0.3 on build cost reads
                   ' "noticeably reduces", +0.1 reads "slightly increases", and no BIM effect
                   ' shows "n/a".
                   Assert.Equal({"201", "noticeably reduces", "n/a", "slightly increases"},
                                {Cell(grid, 0, "joo_jobnum_disp"), Cell(grid, 0, "ad_sectorexpertiseaffbldcost"), Cell(grid, 0, "ad_bimexpertiseaffbldcost"), Cell(grid, 0, "ad_joblocaffbldcost")})
                   g_cod_num = 2
                   consultant = Show_Details(Of EiFrmTemDspIndCon)("EiFrmTemDspIndCon")
                   ' A consultant with no jobs gets the not-used panel instead of a history.
                   Assert.True(consultant.Pan_Not_Used_Before.Visible)
                   Assert.Equal("Atelier Lumiere has not been used before", consultant.lbl_not_used_before.Text)

                   g_prd_num = 3
                   Dim manager = Show_Details(Of EiFrmTemDspIndPrj)("EiFrmTemDspIndPrj")
                   Assert.Equal("GRAHAM LOWE", manager.lbl_current.Text)
                   ' Format with "###,##0" makes the expected salary use the same group separator
                   ' as the screen under the current culture.
                   Assert.Equal(Format(60000, "###,##0"), manager.lblprd_salary.Text)
                   Assert.NotNull(manager.Pic_country_flag.Image)
                   grid = manager.Dgv_Results
                   Assert.Equal(1, grid.Rows.Count)
                   ' Basic weighting 8 and adjusted 8.5; resignation flag 2.
                   Assert.Equal({"3", "On Job", "201", "Average expectations", "very good", "excellent", "Poached"},
                                {"ad_per_disp", "ad_status", "joo_jobnum_disp", "tsf_initprjmanexpleveldesc", "ad_basicperf", "ad_overallperf", "ad_reasonforleaving"}.Select(Function(c) Cell(grid, 0, c)).ToArray())
                   ' The fourth manager has no history, so the screen shows the not-used message.
                   g_prd_num = 4
                   manager = Show_Details(Of EiFrmTemDspIndPrj)("EiFrmTemDspIndPrj")
                   Assert.Equal("Aisling Byrne has not been used before", manager.lbl_not_used_before.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_client_history_sums_up_each_relationship_and_the_gradings_give_the_client_scales()
        Dim database = IndustryInformationTests.Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Measuring_Performance(menu).Mnu_Assessing_Performance_Cli.PerformClick()
                   Ui.Pump()
                   Dim history = Ui.Open_Form(Of EiFrmTemAnaCliHst)()
                   Dim summary = history.DGV_Results_Sum
                   Assert.Equal({"Anglia Water Services", "Rhone Energie", "Thames Commercial Estates"}, Column(summary, "cli_name_disp_sum"))
                   Assert.Equal({"fairly good", "satisfactory", "poor"}, Column(summary, "cli_reldesc_sum"))
                   Assert.Equal({"1", "0", "1"}, Column(summary, "cli_njbf"))
                   Assert.Equal({Format(3100000, "###,##0"), "0", "0"}, Column(summary, "cli_vww"))
                   ' The backslash makes % a literal sign in Format; an unescaped % would multiply
                   ' by 100. So 100 reads "100.0 %".
                   Assert.Equal(Format(100, "##0.0 \%"), Cell(summary, 0, "cli_peroftot"))
                   ' Summary choice 1 leaves only the first client.
                   history.LB_Sum.SelectedIndex = 1
                   Assert.Equal({"Anglia Water Services"}, Column(summary, "cli_name_disp_sum"))

                   ' Anglia's factors: identified (+1), won (+5), project managers averaging 9 of 10 (+4.7), on schedule.
                   Dim words = history.Dgv_Results_Det.Rows.Cast(Of DataGridViewRow).Where(Function(r) Cell(history.Dgv_Results_Det, r.Index, "ad_reldesc1") <> "").
                       Select(Function(r) Cell(history.Dgv_Results_Det, r.Index, "ad_reldesc1") & ": " & Cell(history.Dgv_Results_Det, r.Index, "ad_reldesc2")).ToArray()
                   ' Only rows that carry a factor are kept. The sizes follow the second client
                   ' scale: +1 is a small improvement, because "over 1 to 3" starts above 1. +5 is
                   ' noticeable, and -3 falls in "from -3 to under -1", a reasonable
                   ' deterioration. The first client's factors add to 1 + 5 + 4.7 = 10.7.
                   Assert.Equal({"Small job identified in period 2: small improvement",
                                 "Job won: noticeable improvement",
                                 "Quality of the project manager(s) used: noticeable improvement",
                                 "The job is on schedule: none",
                                 "Large job identified in period 2: small improvement",
                                 "No bid submitted: none",
                                 "Medium job identified in period 2: small improvement",
                                 "Job lost, and uncompetitive low bid submitted: reasonable deterioration"}, words)

                   ' The gradings screen is shared by all three history screens, and its title
                   ' label says which scale it is showing.
                   history.Mnu_Gradings.PerformClick()
                   Ui.Pump()
                   Dim gradings = Ui.Open_Form(Of EiFrmTemAnaGrad)()
                   Assert.Equal("CLIENT GRADINGS", gradings.lbl_current.Text)
                   ' The client scale runs in bands 10 wide from below -20, with ten grades ending
                   ' at "60 or more".
                   Assert.Equal({"below -20", "from -20 to under -10", "from -10 to under 0", "from 0 to under 10"}, Column(gradings.Dgv_Grades_1, 0).Take(4).ToArray())
                   Assert.Equal({"extremely poor", "very poor", "poor", "satisfactory", "fairly good", "good", "very good", "extremely good", "excellent", "perfect"}, Column(gradings.Dgv_Grades_1, 1))
                   Assert.Equal("60 or more", Cell(gradings.Dgv_Grades_1, 9, 0))
                   ' In the second client scale, row 6 is the zero band "none", with deterioration
                   ' bands above it and improvement bands below it.
                   Assert.Equal({"0", "none"}, {Cell(gradings.Dgv_Grades_2, 6, 0), Cell(gradings.Dgv_Grades_2, 6, 1)})
                   Assert.Equal({"from -3 to under -1", "reasonable deterioration"}, {Cell(gradings.Dgv_Grades_2, 3, 0), Cell(gradings.Dgv_Grades_2, 3, 1)})
                   Assert.Equal({"over 1 to 3", "reasonable improvement"}, {Cell(gradings.Dgv_Grades_2, 9, 0), Cell(gradings.Dgv_Grades_2, 9, 1)})

                   ' The client history's menu reopens the client list.
                   history.Mnu_Client_Information.PerformClick()
                   Ui.Pump()
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemDspAllCli)())
               End Sub)
    End Sub

    <Fact>
    Public Sub The_consultant_history_shows_the_selected_consultants_details_and_the_consultant_scale()
        Dim database = IndustryInformationTests.Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Measuring_Performance(menu).Mnu_Assessing_Performance_Con.PerformClick()
                   Ui.Pump()
                   Dim history = Ui.Open_Form(Of EiFrmTemAnaConHst)()
                   Dim grid = history.Dgv_Results
                   ' Consultant 1's job and the blank row that closes its block; consultant 2 was never used.
                   Assert.Equal({"Carter Design Partnership", ""}, Column(grid, "cod_name_disp"))
                   Assert.Equal("noticeably reduces", Cell(grid, 0, "ad_sectorexpertiseaffbldcost"))
                   ' Making a row current and pumping shows the details panel for that row's
                   ' consultant.
                   grid.CurrentCell = grid.Rows(0).Cells("joo_jobnum_disp")
                   Ui.Pump()
                   Assert.True(history.Pan_Details.Visible)
                   Assert.Equal({"United Kingdom", "noticeable", "Multi-disciplinary designers."}, {history.lblcou_name.Text, history.lblcod_bimrating.Text, history.lblcod_profile.Text})

                   history.Mnu_Gradings.PerformClick()
                   Ui.Pump()
                   Dim gradings = Ui.Open_Form(Of EiFrmTemAnaGrad)()
                   Assert.Equal("CONSULTANT GRADINGS", gradings.lbl_current.Text)
                   ' The consultant scale needs only the first grid, so the second grid stays
                   ' hidden.
                   Assert.False(gradings.Dgv_Grades_2.Visible)
                   Assert.Equal({"dramatically reduces", "significantly reduces", "noticeably reduces", "slightly reduces", "has no affect on",
                                 "slightly increases", "noticeably increases", "significantly increases", "dramatically increases"}, Column(gradings.Dgv_Grades_1, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub The_project_manager_history_gives_each_managers_grades_and_reason_for_leaving_and_the_manager_scales()
        Dim database = IndustryInformationTests.Industry_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Measuring_Performance(menu).Mnu_Assessing_Performance_Prj.PerformClick()
                   Ui.Pump()
                   Dim history = Ui.Open_Form(Of EiFrmTemAnaPrjHst)()
                   Dim grid = history.Dgv_Results
                   ' By name then period, each manager's block closed by a blank row; Aisling Byrne has no history.
                   Assert.Equal({"Graham Lowe", "", "Sarah Whitfield", ""}, Column(grid, "prd_name_disp"))
                   ' Within each manager's block the rows are in period order, and the blank
                   ' closing rows read "" in every column.
                   Assert.Equal({"3", "", "4", ""}, Column(grid, "ad_per_disp"))
                   Assert.Equal({"very good", "", "excellent", ""}, Column(grid, "ad_basicperf"))
                   Assert.Equal("5 %", Cell(grid, 2, "ad_bonuspaid"))
                   Assert.Equal({"Poached", "", "", ""}, Column(grid, "ad_reasonforleaving"))
                   ' Row 2 is the second manager's job row, and the labels show that manager's
                   ' age, qualifications and profile.
                   grid.CurrentCell = grid.Rows(2).Cells("ad_status")
                   Ui.Pump()
                   Assert.Equal({"44", "BSc Civil Engineering", "Steady and well-organised."}, {history.lblprd_age.Text, history.lblprd_qualifications.Text, history.lblprd_profile.Text})

                   history.Mnu_Gradings.PerformClick()
                   Ui.Pump()
                   Dim gradings = Ui.Open_Form(Of EiFrmTemAnaGrad)()
                   Assert.Equal("PROJECT MANAGER GRADINGS", gradings.lbl_current.Text)
                   ' Grade_Performance "PRJ" option 1: upper bounds 2, 3, ... 8 included in the band below.
                   Assert.Equal({"2 or less", "over 2 to 3", "over 3 to 4", "over 4 to 5", "over 5 to 6", "over 6 to 7", "over 7 to 8", "above 8"}, Column(gradings.Dgv_Grades_1, 0))
                   Assert.Equal({"dreadful", "very poor", "poor", "average", "above avg", "good", "very good", "excellent"}, Column(gradings.Dgv_Grades_1, 1))
                   ' Option 2 grades the size of an effect either way.
                   Assert.Equal({"dramatic", "considerable", "noticeable", "reasonable", "small", "marginal", "none",
                                 "marginal", "small", "reasonable", "noticeable", "considerable", "dramatic"}, Column(gradings.Dgv_Grades_2, 1))
               End Sub)
    End Sub

End Class
