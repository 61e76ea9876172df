Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows

Public Class EiFrmTemAnaJobPerfGra
    Dim m_num_jobs As Integer

    Private Sub EiFrmTemAnaJobPerfGra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim label As String
        ' The grid's column count is fixed from this count once, at load. Each chart rebuild fills
        ' one column per row of the same table, so that table must keep the same row count while
        ' the form is open.
        m_num_jobs = g_dataset.Tables("jobswon_analysis").Rows.Count
        'Set up user prompt messages for the Bar or Line pictures
        label = "Click to display the chosen parameters as a bar chart"
        ToolTip1.SetToolTip(PICB_Bar, label)
        label = "Click to display the chosen parameters as a line chart"
        ToolTip1.SetToolTip(PICB_Line, label)
    End Sub

    Private Sub PICB_Bar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PICB_Bar.Click
        ' 1 selects a column (bar) chart in Update_Chart.
        Call Update_Chart(1)
    End Sub

    Private Sub PICB_Line_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PICB_Line.Click
        ' 2 selects a line chart in Update_Chart.
        Call Update_Chart(2)
    End Sub
    Private Sub Update_Chart(ByVal p1 As Integer)

        'p1 variable is 1 for bar chart, 2 for line chart

        Dim count, row_number, temp_int As Integer
        Dim sql_data_string, axis_label, row_data, row_format, param_fld, temp_data2 As String
        Dim n_rows_var As Integer
        Dim DRresults_array() As DataRow
        Dim temp_series2 As New Series
        Dim i As Integer

        ' The panel stays hidden if validation fails and is shown again only after the chart and
        ' grid are fully rebuilt.
        Pan_Display.Visible = False

        ' Only 1 to 4 parameters are allowed, matching the prompt label; the chart is left
        ' unchanged otherwise.
        If (CLB_Parameters.CheckedItems.Count <= 0) Or (CLB_Parameters.CheckedItems.Count >= 5) Then
            'Display an error message that there must be between one and four parameters chosen
            temp_data2 = "You must select between 1 and 4 parameters"
            MsgBox(temp_data2, vbCritical, "Graphical Analysis")
            Exit Sub

        End If
        'Set up the array of results to use ************************************************
        DRresults_array = g_dataset.Tables("jobswon_analysis").Select

        'Clear up the graph data and the chart, then set up a new chart *******************
        Chart_Results.Series.Clear()

        'Reset the data and parameters for the results array to start with blank
        Chart_Results.ChartAreas(0).AxisX.MajorGrid.LineWidth = 0
        Chart_Results.ChartAreas(0).AxisY.MajorGrid.LineWidth = 0
        ' An interval of 1 labels every job on the X axis, not just every few.
        Chart_Results.ChartAreas(0).AxisX.Interval = 1
        Chart_Results.ChartAreas(0).AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        DGV_Results.Columns.Clear()
        DGV_Results.Rows.Clear()

        'Set up first column in results table data grid view
        DGV_Results.ColumnCount = Me.m_num_jobs + 1
        ' Column 0 is a narrow key column: grey for the fixed rows, and the series colour for each
        ' parameter row.
        DGV_Results.Columns(0).Width = 10

        'Set up the column for the job numbers
        count = 0
        For Each DRresults In DRresults_array
            count = count + 1
            'Set up column for job number ************************************************
            DGV_Results.Columns(count).Width = 120
            DGV_Results.Columns(count).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next

        'Set up all the data in the results table data grid view - criteria & results
        'First add the first four fixed rows
        For count = 1 To CLB_Parameters.CheckedItems.Count + 4
            ' Rows 0-3 hold job number, cou_id, status and period; parameter z goes in row z+3.
            ' For example, 2 parameters give 6 rows.
            row_number = count - 1
            DGV_Results.Rows.Add()
            DGV_Results.Rows(row_number).Cells(0).Style.BackColor = Color.LightGray
            'Colour in the first cell of each parameter row
            If count >= 5 Then
                ' This uses the same index as the series colour below, so each row's key cell
                ' matches its line or bar.
                Call Extract_Graphical_Colours(2, count - 4)
                DGV_Results.Rows(count - 1).Cells(0).Style.BackColor = Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))
            End If
        Next
        '------------------------------------------------------------------------------
        'Add the job numbers to the four fixed rows
        count = 0
        For Each DRresults In DRresults_array
            count = count + 1

            DGV_Results.Rows(0).Cells(count).Value = DRresults.Item("joo_jobnum")
            DGV_Results.Rows(0).Cells(count).Style.ForeColor = Color.White
            DGV_Results.Rows(0).Cells(count).Style.BackColor = Color.DarkBlue

            DGV_Results.Rows(1).Cells(count).Value = DRresults.Item("cou_id")
            DGV_Results.Rows(1).Cells(count).Style.BackColor = Color.LightBlue

            DGV_Results.Rows(2).Cells(count).Value = DRresults.Item("tji_statusdesc")
            DGV_Results.Rows(2).Cells(count).Style.BackColor = Color.LightBlue

            DGV_Results.Rows(3).Cells(count).Value = DRresults.Item("ad_perdesc")
            DGV_Results.Rows(3).Cells(count).Style.BackColor = Color.LightBlue

        Next

        '------------------------------------------------------------------------------
        'Add the data for the chart category only to the Datagridview
        For z = 1 To (CLB_Parameters.CheckedItems.Count)
            ' These are reset for every parameter so a % format or unit from the previous one
            ' doesn't carry over.
            row_format = "###,##0"
            row_data = ""
            'Determine the Parameters to chart the data with
            Select Case Trim(CLB_Parameters.CheckedItems(z - 1).ToString)
                Case Is = "% markup in the bid"
                    param_fld = "ad_markupinbid"
                    ' The backslash makes % a literal sign, so the value is not multiplied by 100.
                    row_format = "##0.0 \%"
                    row_data = "%"
                Case Is = "% profit actually made"
                    param_fld = "ad_cumulprofitpercost"
                    row_format = "##0.0 \%"
                    row_data = "%"
                Case Is = "Actual profit made"
                    param_fld = "ad_cumulprofit"
                Case Is = "Ineffective labour used"
                    param_fld = "ad_inefflab"
                    row_format = "##0 \%"
                    row_data = "%"
                Case Is = "Own labour used"
                    param_fld = "ad_labusedwasown"
                    row_format = "##0 \%"
                    row_data = "%"
                Case Is = "Subcontract labour used"
                    param_fld = "ad_labusedwassub"
                    row_format = "##0 \%"
                    row_data = "%"
                Case Is = "Risk contingency in bid"
                    param_fld = "ad_riskcontinbid"
                Case Is = "Risk contingency measure"
                    param_fld = "ad_riskmeacont"
                    row_format = "#0.0"
                ' The list item has a trailing space, which the Trim above removes so this case
                ' can match.
                Case Is = "Risk cost incurred"
                    param_fld = "ad_adjriskcost"
                Case Is = "Risk incurred % of contingency"
                    param_fld = "ad_adjriskcostofcont"
                    row_format = "##0 \%"
                    row_data = "%"
                Case Is = "Project manager choice"
                    param_fld = "ad_avgpmadjweighting"
                    row_format = "##0.00"
                Case Is = "Completion ratio"
                    param_fld = "ad_compratio"
                    row_format = "0.00"
                Case Is = "Completion bonus/penalty"
                    param_fld = "ad_completionbonuspen"

            End Select

            'Add a series for the chosen parameter
            temp_series2 = Chart_Results.Series.Add(z - 1)
            'Name the series after the chosen parameter
            temp_series2.Name = CLB_Parameters.CheckedItems(z - 1).ToString
            'Set graph chart type
            Select Case p1
                Case 1
                    temp_series2.ChartType = SeriesChartType.Column
                Case 2
                    temp_series2.ChartType = DataVisualization.Charting.SeriesChartType.Line
            End Select
            ' The colour index is the parameter's position (1-4), shared with the grid key cell.
            Call Extract_Graphical_Colours(2, z)
            temp_series2.Color = Drawing.Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))

            'Fill in the series Y-values to the chart and the results table
            count = 0
            For Each DRresults In DRresults_array
                'Add the data for the results table cell
                count = count + 1
                ' The X values are strings, so each job is a separate category rather than a
                ' numeric position.
                temp_series2.Points.AddXY(Str(DRresults.Item("joo_jobnum")), DRresults.Item(param_fld))
                DGV_Results.Rows(z + 3).Cells(count).Value = Format(DRresults.Item(param_fld), row_format)
            Next
            ' The Y axis gets a unit title only when every chosen parameter has the same unit. For
            ' example, markup plus profit % gives "%", but adding Actual profit gives none.
            If z = 1 Then
                axis_label = row_data
            ElseIf row_data <> axis_label Then
                axis_label = ""
            End If

        Next

        ' Rescale after all series are added so the axes fit the new data.
        Chart_Results.ChartAreas(0).RecalculateAxesScale()

        Chart_Results.ChartAreas(0).AxisY.Title = axis_label
        Pan_Display.Visible = True
        DGV_Results.ClearSelection()

    End Sub

    Private Sub Btn_Clear_Chart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Clear_Chart.Click
        Pan_Display.Visible = False
        ' Always uncheck index 0, because each uncheck removes that item from CheckedIndices.
        While CLB_Parameters.CheckedItems.Count <> 0
            CLB_Parameters.SetItemCheckState(CLB_Parameters.CheckedIndices(0), CheckState.Unchecked)
        End While
    End Sub

    Private Sub DGV_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Results.RowEnter
        ' Selection is cleared whenever a row is entered, so the highlight never hides the cell
        ' colours.
        DGV_Results.ClearSelection()
    End Sub
End Class
