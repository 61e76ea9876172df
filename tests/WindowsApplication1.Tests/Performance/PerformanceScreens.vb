Imports System.Reflection

''' <summary>
''' What the measuring-performance tests share: their test databases (TestData/performance.sql, the
''' history periods 1-4 while period 5 is decided; with performance_period5.sql, period 5 has been run
''' and period 6 is decided), opening the screen from the team menu, and mouse clicks on controls that
''' have no PerformClick.
''' </summary>
Public Module PerformanceScreens

    Public Function History_Database() As String
        Return TestDatabase.Create(TestDatabase.Test_Data("history.sql") & vbLf & TestDatabase.Test_Data("performance.sql"))
    End Function

    Public Function Period_5_Database() As String
        Return TestDatabase.Create(TestDatabase.Test_Data("history.sql") & vbLf & TestDatabase.Test_Data("performance.sql") & vbLf & TestDatabase.Test_Data("performance_period5.sql"), "AB_T1P6.dat")
    End Function

    Public Function Open_Measuring_Performance(ByVal database As String) As EiFrmTemAnaMp
        Session.Open_Database(database).Mnu_Measuring_Performance.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemAnaMp)()
    End Function

    ''' <summary>A mouse click in the middle of a column header: button down, up, click.</summary>
    Public Sub Click_Column_Header(ByVal grid As DataGridView, ByVal column As Integer)
        Dim header = grid.GetCellDisplayRectangle(column, -1, False)
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, header.X + header.Width \ 2, header.Y + header.Height \ 2, 0)
        For Each handler In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {mouse})
        Next
        Ui.Pump()
    End Sub

    ''' <summary>The texts of one column, top row first.</summary>
    Public Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(name).FormattedValue.ToString()).ToArray()
    End Function

End Module
