Imports System.IO

''' <summary>
''' The tools screen as the team menu's Tools items open it: resetting the current period's decisions,
''' exporting them as text beside the database, and the checks on the input of all three tools.
''' </summary>
Public Class ResetAndExportDecisionsTests

    ' Decisions entered for period 5 in every area (the base rows hold the general row).
    Private Const Decisions_Entered As String =
        "update teams_decisions_general set tdg_divpaid = 150000, tdg_inccapbse = 1234567.6, tdg_ilpayoff = 3 where tem_num = 1 and tdg_per = 5;" &
        "insert into teams_decisions_investments (tem_num, tdi_per, inv_num, tdi_name, tdi_desc, tdi_initialvalue, tdi_incinvest, tdi_redinvest, tdi_reqvalue) values" &
        " (1, 5, 1, 'Modular Systems Ltd', '', 100000, 20000, 5000, 115000), (1, 5, 2, 'SafeSite Analytics', '', 0, 10000, 10000, 0);" &
        "insert into teams_decisions_overheads (tem_num, tdoh_per, tdoh_ohno, tdoh_desc, tdoh_curcompnumstaff, tdoh_reqcompnumstaff, tdoh_reqagennumstaff, tdoh_ohcompaddnumempper, tdoh_ohmaxsecchg) values" &
        " (1, 5, 1, 'Marketing', 4, 6, 2, 3, 2);" &
        "insert into teams_decisions_sectors (tem_num, tds_per, tds_sect, tds_desc, tds_curmaohsplit, tds_reqmaohsplit, tds_curcountrypreference, tds_reqcountrypreference, tds_curjobsizepreference, tds_reqjobsizepreference) values" &
        " (1, 5, 1, 'Industrial', 10, 35, 'No preference', 'Prefer UK jobs', 'Prefer small jobs', 'Prefer large jobs');" &
        "insert into teams_decisions_procurement (tem_num, tdp_per, joo_jobnum, joo_type, joo_sect, tdp_submitted, cod_num, tdp_reqcodname, tdp_oncostrisk, tdp_oncostprjman, tdp_oncost, tdp_markup, tdp_bid) values" &
        " (1, 5, 401, 'DB', 4, 1, 3, 'Carter Design Partnership', 25000, 10000, 35000, 12.5, 2500000), (1, 5, 402, 'BO', 2, 0, 0, '', 0, 0, 0, 0, 0);" &
        "insert into teams_decisions_risks (tem_num, tdr_per, joo_jobnum, joor_num, tdr_contingency, joor_desc, joor_likelihooddesc, joor_impactcost) values" &
        " (1, 5, 401, 2, 5000, 'Clashes with existing utilities', 'Medium', 40000), (1, 5, 401, 1, 20000, 'Ground conditions worse than surveyed', 'Low', 80000);" &
        "insert into teams_decisions_idle_project_manager_pool (tem_num, tdip_per, prd_num, tdip_start, tdip_prdname, tdip_prdcountry, tdip_newthisperiod) values" &
        " (1, 5, 2, 1, 'Tom Okafor', 'UK', 0), (1, 5, 7, 0, 'Graham Lowe', 'UK', 1);" &
        "insert into teams_decisions_ongoing_jobs (tem_num, joo_jobnum, tdo_per, tdo_curprdnum, tdo_curprdname, tdo_curprdcountry, tdo_reqprdnum, tdo_reqprdname, tdo_reqprdcountry, tdo_newthisperiod, tdo_prjmanbonus," &
        " tdo_ownlabstart, tdo_sublabstart, tdo_totlabstart, tdo_ownlabti, tdo_ownlabnew, tdo_ownlabto, tdo_ownlabpay, tdo_sublabadd, tdo_sublabrel, tdo_ownlaballoc, tdo_sublaballoc, tdo_totlaballoc) values" &
        " (1, 103, 5, 4, 'Aisling Byrne', 'IE', 7, 'Graham Lowe', 'UK', 1, 5, 28, 18, 46, 2, 4, 1, 0, 3, 1, 33, 20, 53);"

    ''' <summary>
    ''' Clicks one of the Tools menu items (Rd reset, Ed export decisions, Ei export information),
    ''' pumps so the form can appear, and returns the open tools screen.
    ''' </summary>
    Private Function Open_Tools(ByVal item As ToolStripMenuItem) As EiFrmTemTools
        item.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemTools)()
    End Function

    ''' <summary>Checks that the text holds these lines one after another.</summary>
    Private Sub Assert_Lines(ByVal text As String, ParamArray lines() As String)
        ' The expected lines are joined with LF and searched for as one substring. They must
        ' therefore appear next to each other and in the given order, and the caller joins the
        ' file's lines with LF as well.
        Assert.Contains(String.Join(vbLf, lines), text)
    End Sub

    <Fact>
    Public Sub Reset_puts_the_ticked_areas_decisions_back_and_leaves_the_others()
        ' These decisions are added on top of the default test database, which already holds the
        ' general row for team 1, period 5.
        Dim database = TestDatabase.Create(Decisions_Entered)
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   ' As a decision screen leaves it; closing the tools screen turns it back on.
                   menu.Mnu_Making_Decisions.Enabled = False
                   Dim tools = Open_Tools(menu.Mnu_Making_Decisions_Tools_Rd)
                   Assert.True(tools.Pan_Reset_Decisions.Visible)
                   ' All five areas start ticked.
                   tools.Chk_Rd_Joblab.Checked = False
                   ' The Yes reply is queued before the click because the confirmation box opens
                   ' during the click.
                   Ui.Reply(DialogResult.Yes)
                   tools.Btn_Reset_Decisions.PerformClick()
                   Ui.Pump()
                   ' The confirmation names the current period (5) and is followed by the
                   ' completion message.
                   Assert.Equal({"Are you sure you want to reset the decisions for period 5", "Reset complete"}, Ui.Messages)
                   Assert.Null(Ui.Open_Form(Of EiFrmTemTools)())
                   Assert.True(menu.Mnu_Making_Decisions.Enabled)
               End Sub)
        ' Returns a scalar as text, so real columns compare as strings such as "0.0".
        Dim value = Function(sql As String) TestDatabase.Scalar(database, sql).ToString()
        ' Finance: nothing paid or raised; the investment added this period goes, the other keeps its initial value.
        Assert.Equal("0.0|0.0", value("select tdg_divpaid || '|' || tdg_inccapbse from teams_decisions_general where tem_num = 1 and tdg_per = 5"))
        ' Investment 1 keeps its initial value of 100,000 as the required value, with its changes
        ' zeroed. Investment 2 had no initial value and is removed.
        Assert.Equal("1:0.0:0.0:100000.0", value("select group_concat(inv_num || ':' || tdi_incinvest || ':' || tdi_redinvest || ':' || tdi_reqvalue) from teams_decisions_investments"))
        ' Overheads: the current staff, no agency staff, the current sector choices.
        Assert.Equal("4|0|10|No preference|Prefer small jobs", value("select tdoh_reqcompnumstaff || '|' || tdoh_reqagennumstaff || '|' || tds_reqmaohsplit || '|' || tds_reqcountrypreference || '|' || tds_reqjobsizepreference from teams_decisions_overheads, teams_decisions_sectors"))
        ' Procurement: no bid, no consultant, no contingency.
        Assert.Equal("0|0||0.0|0.0", value("select sum(tdp_submitted) || '|' || sum(cod_num) || '|' || group_concat(tdp_reqcodname, '') || '|' || sum(tdp_bid) || '|' || sum(tdp_markup) from teams_decisions_procurement"))
        ' Both contingencies (5,000 and 20,000) are cleared.
        Assert.Equal("0", value("select sum(tdr_contingency) from teams_decisions_risks"))
        ' Project managers: the pool is the start pool again and the job keeps its current manager, with no bonus.
        Assert.Equal("2:0,2:1", value("select group_concat(prd_num || ':' || tdip_start) from (select * from teams_decisions_idle_project_manager_pool order by tdip_start, prd_num)"))
        ' The required manager goes back to the current one (4, Aisling Byrne, IE), with the new
        ' flag and bonus zeroed. The pool check above expects two rows for prd 2, with tdip_start
        ' 0 and 1. Graham Lowe (7), added this period, is gone.
        Assert.Equal("4|Aisling Byrne|IE|0|0", value("select tdo_reqprdnum || '|' || tdo_reqprdname || '|' || tdo_reqprdcountry || '|' || tdo_newthisperiod || '|' || tdo_prjmanbonus from teams_decisions_ongoing_jobs"))
        ' Labour was not ticked.
        Assert.Equal("3|4|33", value("select tdg_ilpayoff || '|' || tdo_ownlabnew || '|' || tdo_ownlaballoc from teams_decisions_general, teams_decisions_ongoing_jobs where tdg_per = 5"))
    End Sub

    <Fact>
    Public Sub Export_decisions_writes_the_entered_decisions_beside_the_database()
        Dim database = TestDatabase.Create(Decisions_Entered)
        Dim folder = Path.GetDirectoryName(database)
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Dim tools = Open_Tools(menu.Mnu_Making_Decisions_Tools_Ed)
                   ' The label shows the database folder with the "AB_" prefix. The default file
                   ' name encodes team 1 and period 5.
                   Assert.Equal(folder & "\AB_", tools.lbl_ed_path.Text)
                   Assert.Equal("t1p5_decisions_entered", tools.txt_ed_filename.Text)
                   ' All five sections start ticked.
                   tools.Btn_Export_Decisions.PerformClick()
                   Ui.Pump()
                   ' StartsWith is used because the message goes on after the path.
                   Assert.StartsWith("The selected decisions have been exported to :-" & vbCrLf & folder & "\AB_t1p5_decisions_entered.txt" & vbCrLf, Ui.Messages.Single())
                   Assert.Null(Ui.Open_Form(Of EiFrmTemTools)())
               End Sub)
        ' The file is joined with LF so Assert_Lines matches whatever line endings the file uses.
        Dim text = String.Join(vbLf, File.ReadAllLines(Path.Combine(folder, "AB_t1p5_decisions_entered.txt")))
        Assert_Lines(text, "Team: 1", "Decisions entered for period: 5")
        ' 1,234,567.6 is rounded to 1,234,568 and written with thousands separators, with a blank
        ' line after the dividend.
        Assert_Lines(text, "Dividend paid to shareholders: 150,000", "", "Increase capital base by: 1,234,568")
        ' 100,000 + 20,000 - 5,000; the investment with no initial or required value is left out.
        Assert_Lines(text, "Investment in: Modular Systems Ltd", "Initial value: 100,000", "Increase by: 20,000", "Reduce by: 5,000", "Required value: 115,000")
        ' SafeSite has an initial and a required value of 0, so it is not written.
        Assert.DoesNotContain("SafeSite", text)
        Assert_Lines(text, "Marketing Department", "Company staff: 6", "Agency staff: 2")
        ' The sector block reports the required values (35 %, Prefer UK jobs, Prefer large jobs),
        ' not the current ones. Below, the oncost of 35,000 is 25,000 risk plus 10,000 project
        ' manager, and the risks are listed by joor_num (1 before 2) although they were inserted
        ' in reverse.
        Assert_Lines(text, "Marketing sector requirement: Industrial", "Effort directed: 35 %", "Country preference: Prefer UK jobs", "Job size preference: Prefer large jobs")
        ' The risk descriptions come with the team's contingencies, in risk number order.
        Assert_Lines(text, "Job: 401", "Bid: Yes", "Design consultant allocated: Carter Design Partnership",
               " Oncost: 35,000", "  Oncost breakdown", "   Project manager costs: 10,000", "   Risk contingency: ",
               "    For 'Ground conditions worse than surveyed': 20,000", "    For 'Clashes with existing utilities': 5,000",
               " Markup: 12.5 %", " Bid submitted: 2,500,000", "", "Job: 402", "Bid: No")
        ' Only the pool entries the team made (not the start pool) are decisions.
        Assert_Lines(text, "Idle Project Manager Pool Requirements", "Project manager: Graham Lowe", "")
        ' The ongoing job's required manager and bonus are written; the current manager is not.
        Assert_Lines(text, "Job: 103", "Project manager: Graham Lowe", "Bonus: 5 %")
        Assert_Lines(text, "Number of men to layoff at the start of the period: 3")
        ' Each value comes straight from the ongoing job row: ti 2, new 4, to 1, pay 0, sub add 3,
        ' sub release 1.
        Assert_Lines(text, "Job: 103", " [OWN] labour transfers from the ILP: 2", " [OWN] New recruits: 4", " [OWN] labour transfers to the ILP: 1",
               " [OWN] labour paid off: 0", " [SUB] Subcontract labour taken on: 3", " [SUB] Subcontract labour paid off: 1")
    End Sub

    <Fact>
    Public Sub Each_tool_asks_for_its_input_before_doing_anything()
        ' With no seed, only the default rows exist. That is enough here because every tool
        ' rejects its input before reading.
        Dim database = TestDatabase.Create()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Dim tools = Open_Tools(menu.Mnu_Making_Decisions_Tools_Rd)
                   ' With all five areas unticked, reset is refused and no confirmation is asked
                   ' for.
                   For Each area In {tools.Chk_Rd_Fin, tools.Chk_Rd_Ovh, tools.Chk_Rd_Pro, tools.Chk_Rd_Jobpm, tools.Chk_Rd_Joblab}
                       area.Checked = False
                   Next
                   tools.Btn_Reset_Decisions.PerformClick()
                   ' The screen stays open after the refusal.
                   Assert.True(tools.Visible)

                   tools = Open_Tools(menu.Mnu_Making_Decisions_Tools_Ed)
                   ' An empty name and a name containing a space are each refused, adding one
                   ' message apiece.
                   For Each name In {"", "my decisions"}
                       tools.txt_ed_filename.Text = name
                       tools.Btn_Export_Decisions.PerformClick()
                   Next

                   tools = Open_Tools(menu.Mnu_Making_Decisions_Tools_Ei)
                   ' The export button stays hidden until a type is chosen. Choosing one fills the
                   ' default name for period 5 and shows the button.
                   Assert.False(tools.Btn_Export_Information.Visible)
                   tools.Cmb_Ei.SelectedItem = "Consultant details"
                   Assert.Equal("consultants_details_beginning_period_5", tools.txt_ei_filename.Text)
                   Assert.True(tools.Btn_Export_Information.Visible)
                   For Each name In {"", "consultants list"}
                       tools.txt_ei_filename.Text = name
                       tools.Btn_Export_Information.PerformClick()
                   Next
                   Assert.True(tools.Visible)
                   ' The five messages arrive in the order the inputs were tried, and the screen
                   ' is still open after them.
                   Assert.Equal({"You have not indicated which decisions you wish to reset",
                                 "You must enter an export filename", "The export filename cannot contain any blanks",
                                 "You must enter an export filename", "The export filename cannot contain any blanks"}, Ui.Messages)
               End Sub)
        ' The directory still holds only the database, so none of the refused inputs wrote a file.
        Assert.Equal({database}, Directory.GetFiles(Path.GetDirectoryName(database)))
    End Sub

    <Fact>
    Public Sub A_failed_read_stops_either_export_before_it_writes_a_file()
        ' With these tables dropped, the reads fail. Both the decisions export and, per the
        ' assertions below, the consultant details export stop with an error.
        Dim database = TestDatabase.Create("drop table teams_decisions_ongoing_jobs; drop table jobs_on_offer_risks;")
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Dim tools = Open_Tools(menu.Mnu_Making_Decisions_Tools_Ed)
                   tools.Btn_Export_Decisions.PerformClick()
                   Ui.Pump()
                   ' The message names the form and handler and then the error text, and the tools
                   ' screen closes after it.
                   Assert.StartsWith("Failed filling of the datastore in EiFrmTemTools/Btn_Export_Decisions_Click due to :-", Ui.Messages.Single())
                   Assert.Null(Ui.Open_Form(Of EiFrmTemTools)())

                   tools = Open_Tools(menu.Mnu_Making_Decisions_Tools_Ei)
                   tools.Cmb_Ei.SelectedItem = "Consultant details"
                   tools.Btn_Export_Information.PerformClick()
                   ' A count of 2 shows that each failed export produced exactly one message.
                   Assert.Equal("failed filling of datastore in EiFrmTemTools/Btn_Export_Information_Click", Ui.Messages.Last())
                   Assert.Equal(2, Ui.Messages.Count)
               End Sub)
        ' Only the database remains, so neither failed export left a file behind.
        Assert.Equal({database}, Directory.GetFiles(Path.GetDirectoryName(database)))
    End Sub

End Class
