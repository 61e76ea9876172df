Imports System.IO

''' <summary>
''' What the financial-performance tests share: their test database (TestData/financial.sql, the history
''' periods 1-4 while period 5 is decided), opening the screen as the team does from the measuring-performance
''' screen, and mouse clicks on controls that have no PerformClick (tab labels, pictures, lists).
''' </summary>
Public Module FinancialScreens

    Public Function Financial_Database(Optional ByVal extraSql As String = "") As String
        Return TestDatabase.Create(TestDatabase.Test_Data("history.sql") & vbLf & TestDatabase.Test_Data("financial.sql") & vbLf & extraSql)
    End Function

    ''' <summary>Team menu, Measuring performance, then its menu Assessing performance, Financial.</summary>
    Public Function Open_Financial_Performance(ByVal database As String) As EiFrmTemAnaFinPerf
        Session.Open_Database(database).Mnu_Measuring_Performance.PerformClick()
        Ui.Pump()
        Ui.Open_Form(Of EiFrmTemAnaMp)().Mnu_Assessing_Performance_Fin.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemAnaFinPerf)()
    End Function

    ''' <summary>Makes a grid row the current one, as a click on it does (its RowEnter handler runs).</summary>
    Public Sub Enter_Row(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index)
        Ui.Pump()
    End Sub

End Module
