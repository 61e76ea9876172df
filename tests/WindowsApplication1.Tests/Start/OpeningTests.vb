Imports System.IO

''' <summary>The opening screen: choosing the company database, its name checks, then the team menu.</summary>
Public Class OpeningTests

    <Fact>
    Public Sub Choosing_the_company_database_opens_the_team_menu()
        ' The default file name AB_T1P5.dat carries the competition AB, team 1 and period 5 that
        ' the base rows hold.
        Dim database = TestDatabase.Create()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   Assert.NotNull(menu)
                   Assert.Empty(Ui.Messages)
                   ' While period 5 is being decided, the last period the team has is 4.
                   Assert.Equal(1, g_tem_num)
                   Assert.Equal(5, TeamCpc)
                   Assert.Equal(4, g_tem_last_per)
                   Assert.Equal(Path.GetDirectoryName(database), g_database_folder)
               End Sub)
    End Sub

    <Fact>
    Public Sub Badly_named_or_wrong_period_databases_are_refused_and_a_good_one_still_opens()
        Dim database = TestDatabase.Create()
        Dim folder = Path.GetDirectoryName(database)
        ' The first copy lacks the underscore after the competition identifier, and the second
        ' names period 6 although the rows inside are for period 5.
        File.Copy(database, Path.Combine(folder, "ABT1P5.dat"))
        File.Copy(database, Path.Combine(folder, "AB_T1P6.dat"))
        Ui.Run(Sub()
                   ' A refused file opens no team menu, so Open_Database returns Nothing, and the
                   ' message box text is recorded by Ui.
                   Assert.Null(Session.Open_Database(Path.Combine(folder, "ABT1P5.dat")))
                   Assert.Equal("Database ABT1P5.dat does not have a competition identifier", Ui.Messages.Last())
                   Assert.Null(Session.Open_Database(Path.Combine(folder, "AB_T1P6.dat")))
                   Assert.StartsWith("Database AB_T1P6.dat has the wrong internal period number.", Ui.Messages.Last())
                   Assert.NotNull(Session.Open_Database(database))
                   ' The good file adds no message, so only the two refusals are recorded.
                   Assert.Equal(2, Ui.Messages.Count)
               End Sub)
    End Sub

End Class
