Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Makes a small company database for one test: the schema that ships with the program, the base rows in
''' TestData/base.sql (competition AB, team 1, current period 5), then the test's own SQL.
''' </summary>
Public Module TestDatabase

    Public Function Repository_Folder() As String
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(folder, "src", "CompanyDatabase.sql"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return folder
    End Function

    ''' <summary>Creates the database file (by default AB_T1P5.dat) in a new folder and returns its path.</summary>
    Public Function Create(Optional ByVal extraSql As String = "", Optional ByVal fileName As String = "AB_T1P5.dat") As String
        Dim folder = Path.Combine(Path.GetTempPath(), "wa1tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim database = Path.Combine(folder, fileName)
        Execute(database, File.ReadAllText(Path.Combine(Repository_Folder(), "src", "CompanyDatabase.sql")) & vbLf &
                          Test_Data("base.sql") & vbLf & extraSql)
        Return database
    End Function

    ''' <summary>The text of a file of TestData.</summary>
    Public Function Test_Data(ByVal name As String) As String
        Return File.ReadAllText(Path.Combine(Repository_Folder(), "tests", "WindowsApplication1.Tests", "TestData", name))
    End Function

    Public Sub Execute(ByVal database As String, ByVal sql As String)
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Reads one value straight from the file, as a check that a screen's Update reached it.</summary>
    Public Function Scalar(ByVal database As String, ByVal sql As String) As Object
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
