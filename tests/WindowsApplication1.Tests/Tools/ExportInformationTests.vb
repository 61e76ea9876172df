Imports System.IO

''' <summary>
''' The tools screen's export information mode as the team menu opens it: each type of information is
''' written as a CSV beside the database, computed from the database.
''' </summary>
Public Class ExportInformationTests

    ''' <summary>
    ''' Seed for every test in this class: two countries, each marked in use. The other tables refer
    ''' to them by cou_id ('UK', 'IE'), and the exports show the cou_name, so job country IE appears
    ''' as "Ireland" in the bidding history.
    ''' </summary>
    Private Const Countries As String =
        "insert into countrys (cou_id, img_id, cou_name, cou_beingused) values ('UK', 'flag_uk', 'United Kingdom', 1), ('IE', 'flag_ie', 'Ireland', 1);"

    ''' <summary>Chooses the type on the export information screen, exports under the default name and returns the lines of the CSV in the database's folder.</summary>
    Private Function Export(ByVal database As String, ByVal menu As EiFrmTemMnu, ByVal type As String) As String()
        ' The export is expected to write its CSV into the database file's own directory. The same
        ' folder is used to build the expected message and to read the file back.
        Dim folder = Path.GetDirectoryName(database)
        ' The export information item of the team menu opens the tools screen. Pump lets that form
        ' appear before Open_Form looks it up.
        menu.Mnu_Making_Decisions_Tools_Ei.PerformClick()
        Ui.Pump()
        Dim tools = Ui.Open_Form(Of EiFrmTemTools)()
        ' Choosing a type fills txt_ei_filename with its default name, for example
        ' "consultants_details_beginning_period_5" in period 5. The file name must therefore be
        ' read after this line.
        tools.Cmb_Ei.SelectedItem = type
        ' The screen adds the "AB_" prefix and the ".csv" extension itself, so the text box holds
        ' only the middle part of the name.
        Dim file_name = "AB_" & tools.txt_ei_filename.Text & ".csv"
        tools.Btn_Export_Information.PerformClick()
        Ui.Pump()
        ' The message ends with two CRLFs. It is compared with Last because one session can export
        ' more than once and so collect earlier messages.
        Assert.Equal("The selected information has been exported to :-" & vbCrLf & folder & "\" & file_name & vbCrLf & vbCrLf, Ui.Messages.Last())
        ' A successful export closes the tools screen, so each call to this helper reopens it
        ' through the menu.
        Assert.Null(Ui.Open_Form(Of EiFrmTemTools)())
        ' ReadAllLines drops the line breaks, so each expected string is one CSV row compared
        ' exactly, trailing comma included.
        Return File.ReadAllLines(Path.Combine(folder, file_name))
    End Function

    <Fact>
    Public Sub Client_and_consultant_details_list_the_clients_in_use_and_the_consultants()
        ' Harbour Estates has cli_beingused 0 and must not appear in the export. The doubled
        ' quotes are SQL escapes for a literal double quote inside a profile.
        Dim database = TestDatabase.Create(Countries &
            "insert into clients (cli_name, cou_id, cli_profile, cli_procrelimportant, cli_procrelper, cli_procreldesc, cli_jobret, cli_jobpen, cli_jobbonus, cli_beingused) values" &
            " ('Northern Rail Partnership', 'UK', 'Runs the ""northern"" lines.', 1, 3, 'Fairly good', 5, 2, 1.5, 1)," &
            " ('Liffey Developments', 'IE', 'A developer.', 0, 0, '', 4, 1.5, 1, 1)," &
            " ('Harbour Estates', 'UK', 'No longer building.', 0, 0, '', 5, 2, 1, 0);" &
            "insert into consultants_details (cod_num, cod_name, cou_id, cod_bimrating, cod_profile, cod_unavailable, cod_unavailablereason) values" &
            " (1, 'Meridian Architects', 'IE', 2, 'Architects.', '', ''), (2, 'Carter Design Partnership', 'UK', 3, 'Designers with ""BIM"" experience.', '', '');")
        Ui.Run(Sub()
                   ' Opening the database returns the team menu, whose Tools items the helper
                   ' clicks.
                   Dim menu = Session.Open_Database(database)
                   ' No jobs were identified for either client, so neither has a relationship yet.
                   Assert.Equal({"Client Name,Base Country,Profile,Client Relationship Important During Procurement,Period Client Relationship Important," &
                                 "Desc Client Relationship Required,Retention %,Penalty % for late completion,Bonus % for early completion,Current Client Relationship",
                                 """Liffey Developments"",""IE"",""A developer."",""No"",""0"","""",4,1.5,1,""No relationship"",",
                                 """Northern Rail Partnership"",""UK"",""Runs the 'northern' lines."",""Yes"",""3"",""Fairly good"",5,2,1.5,""No relationship"","},
                                Export(database, menu, "Client details"))
                   ' Consultants are ordered by name, so Carter (cod_num 2) comes before Meridian
                   ' (1). As with clients, double quotes inside text become single quotes. The
                   ' header has no trailing comma, but every row has one.
                   Assert.Equal({"Name,Base Country,Profile",
                                 """Carter Design Partnership"",""UK"",""Designers with 'BIM' experience."",",
                                 """Meridian Architects"",""IE"",""Architects."","},
                                Export(database, menu, "Consultant details"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Rival_details_and_bidding_history_cover_the_companies_that_have_bid()
        ' Albion is marked from an earlier run but has never bid; Harbour bid only in period 5, which is
        ' not yet history (the last period processed is 4).
        Dim database = TestDatabase.Create(Countries &
            "insert into company_details (cd_num, cd_name, cou_id, cd_profile, cd_selected) values" &
            " (1, 'Pennine Construction Group', 'UK', 'A ""northern"" contractor.', 0), (2, 'Celtic Infrastructure', 'IE', 'Irish.', 0)," &
            " (3, 'Harbour Build Ltd', 'UK', 'Builder.', 0), (4, 'Albion Civil Engineering', 'UK', 'National.', 1);" &
            "insert into jobs_on_offer (joo_jobnum, joo_per, cou_id, joo_sizedesc, joo_sectdesc, cli_name) values" &
            " (201, 3, 'UK', 'Medium', 'Transport', 'Northern Rail Partnership'), (302, 4, 'IE', 'Small', 'Energy', 'Liffey Developments')," &
            " (501, 5, 'UK', 'Large', 'Transport', 'Northern Rail Partnership');" &
            "insert into jobs_on_offer_company_bids (joo_jobnum, cd_num, joob_per, joob_markup, joob_bid) values" &
            " (302, 1, 4, 15.5, 1861000), (201, 1, 3, 8, 4105000), (302, 2, 4, 6, 1790000), (501, 3, 5, 5, 9000000);")
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   ' Only companies with at least one bid row are listed, so Albion is left out.
                   ' Harbour appears here even though its only bid is in period 5, so this list is
                   ' not limited to past periods. Rows are sorted by name.
                   Assert.Equal({"Rival Name,Base Country,Profile,",
                                 """Celtic Infrastructure"",""IE"",""Irish."",",
                                 """Harbour Build Ltd"",""UK"",""Builder."",",
                                 """Pennine Construction Group"",""UK"",""A 'northern' contractor."","},
                                Export(database, menu, "Rival company details"))
                   ' This list keeps only bids from periods up to 4, so Harbour's bid on job 501
                   ' is absent. Rows are ordered by rival, then period: Pennine's period 3 bid
                   ' comes first although it was inserted second. Markup 15.5 is kept as stored,
                   ' and bids are written without thousands separators.
                   Assert.Equal({"Rival Name,Base Country,Bidding Period,Job Country,Job Number,Job Size,Job Sector,Client,Bid Mark Up,Bid Submitted,",
                                 """Celtic Infrastructure"",""IE"",4,""Ireland"",302,""Small"",""Energy"",""Liffey Developments"",6,1790000,",
                                 """Pennine Construction Group"",""UK"",3,""United Kingdom"",201,""Medium"",""Transport"",""Northern Rail Partnership"",8,4105000,",
                                 """Pennine Construction Group"",""UK"",4,""Ireland"",302,""Small"",""Energy"",""Liffey Developments"",15.5,1861000,"},
                                Export(database, menu, "Rival company bidding history"))
               End Sub)
        ' After both exports, cd_selected is set exactly for the three companies that bid.
        ' Albion's mark from the earlier run has been cleared.
        Assert.Equal("1,2,3", TestDatabase.Scalar(database, "select group_concat(cd_num) from company_details where cd_selected").ToString())
    End Sub

    <Fact>
    Public Sub Project_manager_details_list_the_joined_managers_even_after_the_financial_decisions_screen()
        ' Join periods are 1, 3 and 6, and Aisling Byrne has an unavailability period of '5-6'.
        Dim database = TestDatabase.Create(Countries &
            "insert into project_managers_details (prd_num, prd_name, cou_id, prd_age, prd_qualifications, prd_salary, prd_profile, prd_joindate, prd_employer, prd_duplicate, prd_dupfrom, prd_unavailable, prd_unavailablereason) values" &
            " (1, 'Graham Lowe', 'UK', 56, 'HNC Building', 60000, 'Resents ""changes"".', 1, 0, 0, 0, '', '')," &
            " (2, 'Aisling Byrne', 'IE', 41, 'BEng, MIEI', 66000, 'Calm under pressure.', 3, 0, 0, 0, '5-6', 'a secondment')," &
            " (3, 'Tom Okafor', 'UK', 33, 'BSc', 52000, 'Keen.', 6, 0, 0, 0, '', '');")
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   ' What the financial decisions screen's Add investment button leaves in g_list: the
                   ' investment numbers it shows.
                   g_list.Clear()
                   ' g_list is shared state that another screen leaves filled. Seeding it with "1"
                   ' and "2" checks that the manager export still gives the right rows when the
                   ' list is not empty. Expected rows: Tom Okafor (joins in period 6, after the
                   ' current period 5) is left out. Salaries are quoted with thousands separators,
                   ' while ages are bare numbers.
                   g_list.AddRange({"1", "2"})
                   ' Tom Okafor joins in period 6; Aisling Byrne is unavailable for now but still listed.
                   Assert.Equal({"Name,Base Country,Age,Qualifications,Salary,Profile",
                                 """Aisling Byrne"",""IE"",41,""BEng, MIEI"",""66,000"",""Calm under pressure."",",
                                 """Graham Lowe"",""UK"",56,""HNC Building"",""60,000"",""Resents 'changes'."","},
                                Export(database, menu, "Project manager details"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Job_details_describe_the_jobs_the_team_is_procuring()
        ' Job 402 is on offer but the team has no procurement decision for it.
        Dim database = TestDatabase.Create(Countries &
            "insert into jobs_on_offer (joo_jobnum, joo_per, cou_id, joo_type, joo_bimmodelused, joo_sizedesc, joo_approxval, joo_dur, joo_desc, joo_loc, joo_sect, joo_sectdesc, cli_name," &
            " joo_estlabman, joo_estdesfee, joo_estbldcost, joo_estsitecost) values" &
            " (401, 5, 'UK', 'DB', 1, 'Medium', 4500000, 3, 'A new depot', 'Reading', 3, 'Transport', 'Northern Rail Partnership', 60, 6, 3600000, 400000)," &
            " (402, 5, 'IE', 'BO', 0, 'Small', 1500000, 2, 'Offices', 'Dublin', 2, 'Building and Commercial', 'Liffey Developments', 30, 0, 1300000, 200000);" &
            "insert into teams_decisions_procurement (tem_num, tdp_per, joo_jobnum, joo_type, joo_sect, tdp_submitted, cod_num, tdp_reqcodname, tdp_oncostrisk, tdp_oncostprjman, tdp_oncost, tdp_markup, tdp_bid) values" &
            " (1, 5, 401, 'DB', 3, 0, 0, '', 0, 0, 0, 0, 0);" &
            "insert into jobs_on_offer_period_details (joo_jobnum, joop_per, joop_estbldcost, joop_estsitecost, joop_estlabman, joop_planpercomp) values" &
            " (401, 3, 1000000, 100000, 15, 100), (401, 1, 1200000, 150000, 20, 30), (401, 2, 1400000, 150000, 25, 70), (402, 1, 1300000, 200000, 30, 100);" &
            "insert into jobs_on_offer_risks (joo_jobnum, joor_num, joor_desc, joor_likelihooddesc, joor_impactcost, joor_jobdelay, joor_bimredcost) values" &
            " (401, 2, 'Shortage of skilled labour', 'Medium', 80000, 0, 0), (401, 1, 'Ground conditions worse than surveyed', 'Low', 44000, 2, 1)," &
            " (402, 1, 'Severe weather during critical works', 'Low', 30000, 1, 0);")
        ' Only job 401 has a procurement row, so job 402 is not exported. Period rows come out in
        ' period order (inserted as 3, 1, 2). The totals row equals the job's own estimates:
        ' 1,200,000 + 1,400,000 + 1,000,000 = 3,600,000, and 150,000 + 150,000 + 100,000 =
        ' 400,000. Risks follow joor_num; joor_bimredcost 1 shows as Yes, and joor_jobdelay fills
        ' the labour reduction column.
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   ' The totals line is the job's own estimates, which the periods add up to.
                   Assert.Equal({"""Job"",401,",
                                 ",,,""Country"",""United Kingdom"",",
                                 ",,,""Location"",""Reading"",",
                                 ",,,""Type"",""DB"",",
                                 ",,,""BIM Model"",""Yes"",",
                                 ",,,""Approximate value"",""4,500,000"",",
                                 ",,,""Size"",""Medium"",",
                                 ",,,""Duration"",""3"",",
                                 ",,,""Desc"",""A new depot"",",
                                 ",,,""Sector"",""Transport"",",
                                 ",,,""Client"",""Northern Rail Partnership"",",
                                 "",
                                 ",,,ESTIMATED COSTS / PLANNED LABOUR SCHEDULE,",
                                 "",
                                 ",,,""Estimated design cost (% of build cost)"",6 %,",
                                 "",
                                 ",,,Job period,Estimated Build Cost,Estimated Site Cost, Planned Labour,Cumulative % Complete,",
                                 ",,,1,1200000,150000,20,30,",
                                 ",,,2,1400000,150000,25,70,",
                                 ",,,3,1000000,100000,15,100,",
                                 ",,,,3600000,400000,60,,",
                                 "",
                                 ",,,RISK REGISTER,",
                                 "",
                                 ",,,Risk Description,Likelihood Occurs,Impact cost, Reduction In Cost If BIM Used,Expected labour reduction (%),",
                                 ",,,""Ground conditions worse than surveyed"",""Low"",44000,Yes,2,",
                                 ",,,""Shortage of skilled labour"",""Medium"",80000,No,0,",
                                 "",
                                 ""},
                                Export(database, menu, "Job details (procurement stage)"))
               End Sub)
    End Sub

End Class
