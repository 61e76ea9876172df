Imports System.IO

''' <summary>
''' What the jobs and procurement analysis tests share: their test data, the measuring-performance screen's
''' "Assessing performance" menu, a click on a label or list box, and a grid's bound rows.
''' </summary>
Friend Module JobAnalysesUi

    ''' <summary>A test database with the rows of TestData/job_analyses.sql.</summary>
    Public Function Create_Database() As String
        Return TestDatabase.Create(TestDatabase.Test_Data("job_analyses.sql"))
    End Function

    ''' <summary>
    ''' Clicks an item of the measuring-performance screen's "Assessing performance" menu, whose handler opens
    ''' the analysis, and returns the analysis form. The measuring-performance screen is not shown: its own Load
    ''' needs the company's whole status history, which these tests do not make.
    ''' </summary>
    Public Function Open_Analysis(Of T As Form)(ByVal item As Func(Of EiFrmTemAnaMp, ToolStripMenuItem)) As T
        Using measuring As New EiFrmTemAnaMp
            item(measuring).PerformClick()
        End Using
        Ui.Pump()
        Return Ui.Open_Form(Of T)()
    End Function

    ''' <summary>The data rows a grid shows, in its order.</summary>
    Public Function Bound_Rows(ByVal grid As DataGridView) As List(Of DataRowView)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, DataRowView)).ToList()
    End Function

End Module
