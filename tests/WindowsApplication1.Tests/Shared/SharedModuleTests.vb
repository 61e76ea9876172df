''' <summary>
''' The shared modules through the database stand-in: the globals every screen reads, and the rules the
''' screens rest on (an update through OleDbCommandBuilder, positional parameters, Yes/No filters).
''' </summary>
Public Class SharedModuleTests

    <Fact>
    Public Sub Read_Global_Variables_fills_the_globals_and_the_four_standards_tables()
        ' Without extra SQL, Create gives only the schema and the base rows.
        Dim database = TestDatabase.Create()
        ' The second file differs only by the missing sector 5, so a second read can be checked
        ' against the first.
        Dim without_sector_5 = TestDatabase.Create("delete from standards_sectors where sec_sect = 5;")
        Ui.Run(Sub()
                   ' Opening through the opening screen is what fills the globals checked below.
                   Session.Open_Database(database)
                   Assert.Equal("AB", g_compid)
                   Assert.Equal(2, g_compstat)
                   Assert.Equal(4, g_lengthhist)
                   Assert.Equal(12000.0F, g_costinefflabonsite)
                   Assert.Equal(-3.0F, g_clirelaffuncompbid)
                   Assert.Equal("Large", JobSizeStandards(1, 1))
                   Assert.Equal("B&C", SectorStandards(2, 2))
                   Assert.Equal("QHSE", OverheadDepartments(3, 1))
                   Assert.Equal("High", g_riskfact(1, 1))
                   ' Sector 5 exists in the first file, so the later Null proves the reread
                   ' cleared it.
                   Assert.Equal("W&S", SectorStandards(5, 2))

                   ' A second database without sector 5 leaves no trace of the first one's.
                   g_connectionstring = "Provider=Microsoft.Jet.OLEDB.4.0;data source=" & without_sector_5 & ";"
                   ' Read_Global_Variables is called directly after g_connectionstring points at
                   ' the second file, without going through the opening screen.
                   Read_Global_Variables()
                   ' The entry must be empty rather than kept from the first read, while sector 2,
                   ' present in both files, is read again.
                   Assert.Null(SectorStandards(5, 2))
                   Assert.Equal("B&C", SectorStandards(2, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub Determine_Rival_Companies_marks_in_the_file_the_companies_that_bid_up_to_the_period()
        ' Alpha bid in periods 2 and 3 but starts unselected, Beta bid only in period 5, and Gamma
        ' never bid, though both of those start selected.
        Dim database = TestDatabase.Create(
            "insert into company_details (cd_num, cd_name, cou_id, cd_profile, cd_selected) values" &
            " (1, 'Alpha', 'UK', '', 0), (2, 'Beta', 'UK', '', 1), (3, 'Gamma', 'UK', '', 1);" &
            "insert into jobs_on_offer_company_bids (joo_jobnum, cd_num, joob_per, joob_knownbidder, joob_bid) values" &
            " (101, 1, 2, 1, 100), (102, 1, 3, 1, 100), (501, 2, 5, 1, 100);")
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   ' Period 4 is the limit, so Beta's period-5 bid does not count.
                   Determine_Rival_Companies(1, 4)
               End Sub)
        ' This check runs after Ui.Run and reads the file through SQLite, so it proves the flags
        ' were written back: only company 1 is selected, and the stale selections of 2 and 3 were
        ' cleared.
        Assert.Equal("1", TestDatabase.Scalar(database, "select group_concat(cd_num) from company_details where cd_selected = true").ToString())
    End Sub

    <Fact>
    Public Sub Extract_Team_Period_Affects_binds_the_text_parameter_by_position()
        Dim database = TestDatabase.Create(
            "insert into teams_period_affects (tem_num, joo_jobnum, tpaf_per, tpaf_what, tpaf_affector, tpaf_change) values" &
            " (1, 103, 4, 'RISK', 2, 1.5), (1, 103, 4, 'INV', 2, -2.25), (1, 103, 3, 'INV', 2, 9);")
        Dim change As Single
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   ' Only the row matching every key gives -2.25; the RISK row and the period-3
                   ' INV row would give 1.5 or 9 if the text parameter were bound out of place.
                   Extract_Team_Period_Affects(1, 103, 4, "INV", 2, change)
                   Assert.Equal(-2.25F, change)
                   ' With no PRJ row the output is reset to 0 and does not keep the -2.25 from the
                   ' previous call.
                   Extract_Team_Period_Affects(1, 103, 4, "PRJ", 2, change)
                   Assert.Equal(0.0F, change)
               End Sub)
    End Sub

    <Fact>
    Public Sub Client_history_takes_the_clients_in_use_and_the_teams_that_are_not_trial_only()
        Dim database = TestDatabase.Create(
            "insert into countrys (cou_id, img_id, cou_name, cou_beingused) values ('UK', 'flag_uk', 'United Kingdom', 1);" &
            "insert into clients (cli_name, cou_id, cli_beingused) values ('Acme', 'UK', 1), ('Borough', 'UK', 0), ('Civic', 'UK', 1);")
        Dim history As New DataSet
        Ui.Run(Sub()
                   Session.Open_Database(database)
                   Extract_Client_History(history, 0, "ALL", g_client_relationship_factor, g_client_relationship_desc)
               End Sub)
        Dim rows = history.Tables("clienthistory").Rows.Cast(Of DataRow)()
        ' Teams 1 to 3 come from the base rows; each team appears whether or not it has a client.
        Assert.Equal({1, 2, 3}, rows.Select(Function(r) CInt(r("tem_num"))).Distinct().OrderBy(Function(n) n).ToArray())
        ' Blank client names are dropped before comparing, so only the clients in use are checked.
        Assert.Equal({"Acme", "Civic"}, rows.Select(Function(r) r("cli_name").ToString()).Where(Function(n) n <> "").Distinct().OrderBy(Function(n) n).ToArray())
    End Sub

    <Fact>
    Public Sub Completion_status_converted_to_a_number_converts_back_to_its_letter()
        For Each letter In {"E", "O", "L"}
            Dim number As Integer
            Dim text As String = letter
            ' Direction 0 turns the letter into a number, and direction 1 turns the number back
            ' into text.
            Text_To_Int_Conversion(text, number, 0, "COMPLETION_STATUS")
            ' The text is cleared so that the letter can only come from the number.
            text = ""
            Text_To_Int_Conversion(text, number, 1, "COMPLETION_STATUS")
            Assert.Equal(letter, text)
        Next
    End Sub

End Class
