Imports System.IO

''' <summary>
''' What a user does on the financial, overhead and labour decision screens (type into a box and leave it,
''' type into a grid cell, click an entry of an options list), and their test database.
''' </summary>
Friend NotInheritable Class Decision_Input

    ''' <summary>A test database with the rows of TestData/finance_overheads_labour.sql, then the test's own SQL.</summary>
    Public Shared Function Create_Database(Optional ByVal extraSql As String = "") As String
        Return TestDatabase.Create(TestDatabase.Test_Data("finance_overheads_labour.sql") & vbLf & extraSql)
    End Function

    ''' <summary>
    ''' The sample company database (stubs/SampleDatabase) as its script makes it, for the screens the decision
    ''' screens open that read many tables of their own.
    ''' </summary>
    Public Shared Function Sample_Database() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "wa1tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim database = Path.Combine(folder, "AB_T1P5.dat")
        TestDatabase.Execute(database, File.ReadAllText(Path.Combine(TestDatabase.Repository_Folder(), "src", "CompanyDatabase.sql")) & vbLf &
                                       File.ReadAllText(Path.Combine(TestDatabase.Repository_Folder(), "stubs", "SampleDatabase", "sample_data.sql")))
        Return database
    End Function

    ''' <summary>Types into a box, then moves on to the next control, which validates the box.</summary>
    Public Shared Sub Type_Into(ByVal box As TextBox, ByVal text As String, ByVal next_control As Control)
        box.FindForm().Activate()
        box.Focus()
        box.Text = text
        next_control.Focus()
    End Sub

    ''' <summary>Types into the grid cell of the row whose key column holds key, and ends the edit.</summary>
    Public Shared Sub Type_Into_Cell(ByVal grid As DataGridView, ByVal key_column As String, ByVal key As Object, ByVal column As String, ByVal text As String)
        grid.FindForm().Activate()
        grid.Focus()
        Go_To_Row(grid, key_column, key, column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ''' <summary>Clicks a cell of the row whose key column holds key, as a user picks a row.</summary>
    Public Shared Sub Go_To_Row(ByVal grid As DataGridView, ByVal key_column As String, ByVal key As Object, Optional ByVal column As String = Nothing)
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(key_column).Value.ToString() = key.ToString())
        grid.CurrentCell = If(column Is Nothing, row.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible), row.Cells(column))
    End Sub

End Class
