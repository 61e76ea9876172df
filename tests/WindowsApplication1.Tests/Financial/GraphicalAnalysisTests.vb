Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Graphical analysis of financial performance (EiFrmTemAnaFinPerfGra), opened from the financial performance
''' screen's menu: 1 to 4 ticked parameters drawn per period as bars or lines, with the same values in the grid.
''' </summary>
Public Class GraphicalAnalysisTests

    ''' <summary>
    ''' Reaches the graphical screen the way a user does, through the financial performance screen's
    ''' menu. The Pump lets the menu click open its form before Open_Form looks that form up.
    ''' </summary>
    Private Shared Function Open_Graphical_Analysis(ByVal database As String) As EiFrmTemAnaFinPerfGra
        Open_Financial_Performance(database).Mnu_Graphical_Analysis.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemAnaFinPerfGra)()
    End Function

    ''' <summary>
    ''' Looks each name up with IndexOf in the checked list and ticks it. It never unticks, so a
    ''' later call adds to the ticks already made; the mixed-units test relies on this to reach two
    ''' parameters. A name that is not in the list gives index -1, and SetItemChecked throws on
    ''' that.
    ''' </summary>
    Private Shared Sub Tick(ByVal screen As EiFrmTemAnaFinPerfGra, ByVal ParamArray parameters As String())
        For Each parameter In parameters
            screen.CLB_Parameters.SetItemChecked(screen.CLB_Parameters.Items.IndexOf(parameter), True)
        Next
    End Sub

    <Fact>
    Public Sub The_chart_has_a_series_per_ticked_parameter_holding_its_value_for_each_period()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Graphical_Analysis(database)
                   Tick(screen, "Company value", "Gross profit (% of job costs)")
                   Ui.Click(screen.PICB_Bar)
                   Assert.True(screen.Pan_Display.Visible)
                   Dim series = screen.Chart_Results.Series
                   ' The series do not come out in the order the names were passed to Tick, so
                   ' this pins the screen's own order.
                   Assert.Equal({"Gross profit (% of job costs)", "Company value"}, series.Select(Function(s) s.Name))
                   Assert.All(series, Sub(s) Assert.Equal(SeriesChartType.Column, s.ChartType))
                   Assert.Equal({" 1", " 2", " 3", " 4"}, series(0).Points.Select(Function(p) p.XValue))
                   ' Gross profit over job costs: none in periods 1-2, -84,511 / 5,762,752 and 561,285 / 12,113,667.
                   Assert.Equal({0.0F, 0.0F, -1.5F, 4.6F}, series(0).Points.Select(Function(p) CSng(p.YValues(0))))
                   Assert.Equal({15066000.0F, 14612304.0F, 13514070.0F, 13309324.0F}, series(1).Points.Select(Function(p) CSng(p.YValues(0))))
                   ' The grid: periods in row 0, then one row per parameter.
                   Assert.Equal("3", screen.DGV_Results.Rows(0).Cells(3).Value.ToString())
                   ' Row 0 holds "3" in column 3, so this cell is a period-3 value: -84,511 /
                   ' 5,762,752 is about -1.47 %, shown to one decimal with a spaced percent sign.
                   Assert.Equal("-1.5 %", screen.DGV_Results.Rows(3).Cells(3).Value)

                   ' The line picture redraws the same ticked parameters, and every existing
                   ' series changes type without any new ticks.
                   Ui.Click(screen.PICB_Line)
                   Assert.All(screen.Chart_Results.Series, Sub(s) Assert.Equal(SeriesChartType.Line, s.ChartType))
                   ' Ui.Messages collects the messages the screen shows, so an empty list means
                   ' neither drawing raised a warning.
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub None_or_more_than_four_ticked_parameters_are_refused()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Graphical_Analysis(database)
                   Ui.Click(screen.PICB_Bar)
                   Tick(screen, "Measured value", "Job costs", "Gross profit", "Overhead costs", "Company value")
                   ' The bar click with nothing ticked and the line click with five ticked each
                   ' raise the same refusal, which is why two identical messages are expected.
                   Ui.Click(screen.PICB_Line)
                   Assert.Equal({"You must select between 1 and 4 parameters", "You must select between 1 and 4 parameters"}, Ui.Messages)
                   ' After a refusal the display panel stays hidden and no series gets points.
                   Assert.False(screen.Pan_Display.Visible)
                   Assert.Empty(screen.Chart_Results.Series.Where(Function(s) s.Points.Count > 0))
               End Sub)
    End Sub

    <Fact>
    Public Sub A_chart_of_mixed_units_drawn_after_a_percentage_chart_has_no_y_axis_title()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Graphical_Analysis(database)
                   Tick(screen, "Gross profit (% of job costs)")
                   Ui.Click(screen.PICB_Bar)
                   ' A chart of percentages only gets "%" as its y-axis title.
                   Assert.Equal("%", screen.Chart_Results.ChartAreas(0).AxisY.Title)
                   Tick(screen, "Company value")
                   Ui.Click(screen.PICB_Bar)
                   ' After Company value is added, the next drawing clears the title and does not
                   ' keep the "%" from the drawing before.
                   Assert.Equal("", screen.Chart_Results.ChartAreas(0).AxisY.Title)
               End Sub)
    End Sub

End Class
