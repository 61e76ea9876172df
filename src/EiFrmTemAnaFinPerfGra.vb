' This form charts one team's financial results over time. On load it reads that team's per-period
' status rows, joined to their period details, into a dataset, once. Each click on the bar or line
' picture rebuilds the chart and the grid from that cached data for the 1 to 4 checked parameters.
' In the grid, row 0 holds periods, row 1 status, row 2 year-quarter, and later rows hold one
' parameter each. The grid swatches and the chart series get their colours from the same call, so
' a parameter's row and its series match.
Option Explicit On
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Public Class EiFrmTemAnaFinPerfGra
    ''' <summary>
    ''' Filled only in the Load handler. Update_Chart reads it on every redraw, so the chart shows
    ''' the data as it was when the form opened.
    ''' </summary>
    Dim m_dataset_db As New DataSet
    Private Sub EiFrmTemAnaFinPerfGra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Load datasets with database
        Dim local_adapter As OleDbDataAdapter
        Dim local_string As String
        Try
            'Selection from table teams_status
            local_string = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per where tem_num = " & g_tem_num & " and tsf_per >= 1 and per.per_per = tsf.tsf_per order by tsf.tsf_per"
            local_adapter = New OleDbDataAdapter(local_string, Connection)
            ' The table name "teams_status" is the one Update_Chart looks up.
            local_adapter.Fill(m_dataset_db, "teams_status")
        Catch myerror As Exception
            ' Any database failure is shown to the user, and then the form is closed.
            local_string = "Failed filling of the datastore in EiFrmTemAnaFinPerGra/EiFrmTemAnaFinPerfGra_Load due to :-" & g_crlf_twice & myerror.Message
            MsgBox(local_string)
            Me.Close()
        End Try

        local_string = "Click to display the chosen parameters as a bar chart"
        ToolTip1.SetToolTip(Me.PICB_Bar, local_string)

        local_string = "Click to display the chosen parameters as a line chart"
        ToolTip1.SetToolTip(Me.PICB_Line, local_string)

    End Sub

    Private Sub PICB_Bar_Click(sender As Object, e As EventArgs) Handles PICB_Bar.Click
        ' Argument 1 selects a column (bar) chart.
        Update_Chart(1)
    End Sub

    Private Sub PICB_Line_Click(sender As Object, e As EventArgs) Handles PICB_Line.Click
        ' Argument 2 selects a line chart.
        Update_Chart(2)
    End Sub

    Private Sub Update_Chart(p1 As Integer)
        'This function will draw the requested chart - p1=1 bar chart; 2=line chart
        Dim local_parpos As Integer, local_perpos As Integer, local_string As String, local_strfmt As String, local_units As String, local_rowcnt As Integer, local_rowrow As DataRow, Dec_Str As String, ytitle As String
        Dim local_chart_series As DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim local_dataset() As DataRow
        Dim local_parpos2 As Integer, local_decs As Single
        Pan_Display.Visible = False
        ' The panel was hidden just above, so a rejected selection (none, or five or more) leaves
        ' nothing on display.
        If (CLB_Parameters.CheckedItems.Count <= 0) Or (CLB_Parameters.CheckedItems.Count >= 5) Then
            local_string = "You must select between 1 and 4 parameters"
            MsgBox(local_string, MsgBoxStyle.Critical, "Graphical Analysis")
            Exit Sub
        End If

        ' A Select with no filter returns every row in table order, which is the period order from
        ' the load query.
        local_dataset = m_dataset_db.Tables("teams_status").Select

        ' Old series are removed so that repeated clicks replace the chart rather than adding to
        ' it.
        Chart_Results.Series.Clear()
        Chart_Results.ChartAreas(0).AxisX.MajorGrid.LineWidth = 0
        Chart_Results.ChartAreas(0).AxisY.MajorGrid.LineWidth = 0
        ' An interval of 1 gives each period its own X-axis label.
        Chart_Results.ChartAreas(0).AxisX.Interval = 1
        Chart_Results.ChartAreas(0).AxisY.TextOrientation = DataVisualization.Charting.TextOrientation.Horizontal

        'Clear the data grid view and set the column count 
        DGV_Results.Columns.Clear()
        DGV_Results.Rows.Clear()
        ' Column 0 is a narrow colour-swatch column, and columns 1 onward hold one period each.
        DGV_Results.ColumnCount = g_tem_last_per + 1
        DGV_Results.Columns(0).Width = 10
        local_perpos = 0

        For Each local_rowrow In local_dataset
            local_perpos = local_perpos + 1
            DGV_Results.Columns(local_perpos).Width = 120
            DGV_Results.Columns(local_perpos).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next

        'Add rows to the DGV_Results for each parameter chosen but don't fill the period row
        'Set the colours for each parameter row at the same time, just use the parameter number to get a colour and adjust as required
        For local_rowcnt = 1 To (CLB_Parameters.CheckedItems.Count + 3)
            ' There are three header rows plus one per checked parameter. For example, two
            ' parameters give five rows, indices 0 to 4, with parameters in rows 3 and 4.
            DGV_Results.Rows.Add()
            DGV_Results.Rows(local_rowcnt - 1).Cells(0).Style.BackColor = Color.LightGray
            ' For rows 4 onward, local_rowcnt - 3 is the parameter number. Row 4 maps to parameter
            ' 1, the same number passed at the series colour call, so the swatch matches the
            ' series colour.
            If local_rowcnt >= 4 Then
                Extract_Graphical_Colours(2, local_rowcnt - 3)
                DGV_Results.Rows(local_rowcnt - 1).Cells(0).Style.BackColor = Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))
            End If
        Next

        'Now add the periods as the first row
        local_perpos = 0
        For Each local_rowrow In local_dataset
            local_perpos = local_perpos + 1
            ' Each period fills the three header rows of its column: period number, status and
            ' year-quarter.
            DGV_Results.Rows(0).Cells(local_perpos).Value = local_rowrow.Item("tsf_per")
            DGV_Results.Rows(0).Cells(local_perpos).Style.ForeColor = Color.White
            DGV_Results.Rows(0).Cells(local_perpos).Style.BackColor = Color.DarkBlue
            DGV_Results.Rows(1).Cells(local_perpos).Value = local_rowrow.Item("per_status")
            DGV_Results.Rows(1).Cells(local_perpos).Style.BackColor = Color.LightBlue
            DGV_Results.Rows(2).Cells(local_perpos).Value = local_rowrow.Item("per_yearqtr")
            DGV_Results.Rows(2).Cells(local_perpos).Style.BackColor = Color.LightBlue
        Next

        'Loop through the parameters once for each parameter that we want to graph
        For local_parpos2 = 1 To CLB_Parameters.CheckedItems.Count
            'Default the format to 3 commas and no decimal place 
            local_strfmt = "###,##0"
            local_units = ""
            ' The checked item's text is mapped to the column it reads. "calculated" marks ratios
            ' worked out per row from other columns. Percentage items also change the format and
            ' set the unit to "%".
            Select Case CLB_Parameters.CheckedItems(local_parpos2 - 1).ToString

                'For each period and parameter retrieve the required value from the application and put it in the dgv result
                Case "Measured value"
                    local_string = "tsf_meaval"
                Case "Early completion bonus"
                    local_string = "tsf_bonusearlycomplete"
                Case "Retention repaid"
                    local_string = "tsf_retrepaid"
                Case "Retention held"
                    local_string = "tsf_retheld"
                Case "Job costs"
                    local_string = "tsf_jobcost"
                Case "Gross profit"
                    local_string = "tsf_gp"
                Case "Gross profit (% of job costs)"
                    local_string = "calculated"
                    ' The backslash makes "%" a literal symbol. Without it, the format would
                    ' multiply the value by 100 a second time.
                    local_strfmt = "##0.0 \%"
                    local_units = "%"
                Case "Overhead costs"
                    local_string = "tsf_overheadcost"
                Case "Gross operating profit"
                    local_string = "tsf_opbit"
                Case "Corporation tax rate"
                    local_string = "tsf_corptaxrate"
                    local_strfmt = "##0 \%"
                    local_units = "%"
                Case "Corporation tax paid"
                    local_string = "tsf_corptaxpaid"
                Case "Credit interest rate"
                    local_string = "tsf_bankcreditrate"
                    local_strfmt = "##0 \%"
                    local_units = "%"
                Case "Credit interest earned"
                    local_string = "tsf_creditint"
                Case "Overdraft limit"
                    local_string = "tsf_overdraftlimit"
                Case "Overdraft usage"
                    local_string = "tsf_overdraftusage"
                Case "Overdraft rate"
                    local_string = "tsf_bankoverdraftrate"
                    local_strfmt = "##0 \%"
                    local_units = "%"
                Case "Overdraft interest paid"
                    local_string = "tsf_overdraftint"
                Case "Net operating profit"
                    local_string = "tsf_opnit"
                Case "Net operating profit (% job costs)"
                    local_string = "calculated"
                    local_strfmt = "##0.0 \%"
                    local_units = "%"
                Case "Cash account"
                    local_string = "tsf_cashaccbal"
                Case "Capital base"
                    local_string = "tsf_capbseval"
                Case "Capital base utilised"
                    local_string = "tsf_capbseutilised"
                    local_strfmt = "##0 \%"
                    local_units = "%"
                Case "Investment return"
                    local_string = "tsf_investret"
                Case "Investment value"
                    local_string = "tsf_investval"
                Case "Company value"
                    local_string = "tsf_compvalue"
                Case "Gearing ratio"
                    local_string = "tsf_gr"
                    local_strfmt = "##0.000"
                Case "Dividend paid"
                    local_string = "tsf_divpaid"
                Case "Dividend % of equity"
                    local_string = "tsf_divperequity"
                    local_strfmt = "##0.0 \%"
                    local_units = "%"
                Case "Dividend paid (% of job costs)"
                    local_string = "calculated"
                    local_strfmt = "##0.0 \%"
                    local_units = "%"
                Case "Equity"
                    local_string = "tsf_equity"
                Case "Share price"
                    local_string = "tsf_shrprc"
                    local_strfmt = "##0.00"
                Case "Foward workload"
                    local_string = "tsf_fwdwrk"
                Case "Forward margin"
                    local_string = "tsf_fwdmrg"
                Case Else
                    'Do nothing
            End Select

            'Extract the colour for this parameter and create the chart using this colour
            'local_parpos2 is the actual parameter selected
            local_chart_series = Chart_Results.Series.Add(CStr(local_parpos2 - 1))
            local_chart_series.Name = CLB_Parameters.CheckedItems(local_parpos2 - 1).ToString  'This is what is shown in the legend
            Select Case p1
                Case 1
                    local_chart_series.ChartType = DataVisualization.Charting.SeriesChartType.Column
                Case 2
                    local_chart_series.ChartType = DataVisualization.Charting.SeriesChartType.Line
            End Select
            ' The colour is chosen by the parameter's position, the same number used for its grid
            ' row swatch.
            Extract_Graphical_Colours(2, local_parpos2)
            local_chart_series.Color = Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))

            'local_perpos is the column position on the dgv results datagrid view
            local_perpos = 0
            For Each local_rowrow In local_dataset
                local_perpos = local_perpos + 1
                ' Example ratio: tsf_gp 250 and tsf_jobcost 1000 give 25.0, shown as "25.0 %".
                ' When job costs are zero the value stays 0 instead of dividing.
                If local_string = "calculated" Then
                    Select Case CLB_Parameters.CheckedItems(local_parpos2 - 1).ToString
                        Case "Gross profit (% of job costs)"
                            local_decs = 0.0F
                            If (local_rowrow.Item("tsf_jobcost") <> 0) Then
                                local_decs = Math.Round((local_rowrow.Item("tsf_gp") / local_rowrow.Item("tsf_jobcost")) * 100, 1)
                            End If
                        Case "Net operating profit (% job costs)"
                            local_decs = 0.0F
                            If (local_rowrow.Item("tsf_jobcost") <> 0) Then
                                local_decs = Math.Round((local_rowrow.Item("tsf_opnit") / local_rowrow.Item("tsf_jobcost")) * 100, 1)
                            End If
                        Case "Dividend paid (% of job costs)"
                            local_decs = 0.0F
                            If (local_rowrow.Item("tsf_jobcost") <> 0) Then
                                local_decs = Math.Round((local_rowrow.Item("tsf_divpaid") / local_rowrow.Item("tsf_jobcost")) * 100, 1)
                            End If
                    End Select
                    ' The X value is the period number as text. Str puts a leading space before
                    ' positive numbers.
                    local_chart_series.Points.AddXY(Str(local_rowrow.Item("tsf_per")), local_decs)
                    ' Parameter n goes to grid row n + 2. Parameter 1 lands in row 3, just below
                    ' the three header rows.
                    DGV_Results.Rows(local_parpos2 + 2).Cells(local_perpos).Value = Format(local_decs, local_strfmt)
                Else
                    ' Non-calculated values are read straight from the mapped column and added as
                    ' a one-element Y array.
                    local_chart_series.Points.AddXY(Str(local_rowrow.Item("tsf_per")), {local_rowrow.Item(local_string)})
                    ' The same column value is formatted with the item's format for the grid cell
                    ' in this period's column.
                    DGV_Results.Rows(local_parpos2 + 2).Cells(local_perpos).Value = Format(local_rowrow.Item(local_string), local_strfmt)
                End If
            Next

            ' The Y axis title shows the unit only when every chosen parameter shares it. Mixed
            ' units leave Dec_Str empty, which clears the title.
            If local_parpos2 = 1 Then
                'This is the first time through the loop then set up for units as suffux
                Dec_Str = local_units
            Else
                'If the units are different drop the suffix and remove the Y axis label
                If Dec_Str <> local_units Then
                    ' Monetary items have an empty unit. So a money item checked with a percentage
                    ' item also clears the title.
                    Dec_Str = ""
                End If
            End If

        Next

        'Recalculate the scale of the chart
        Chart_Results.ChartAreas(0).RecalculateAxesScale()
        ' The title is set after the loop from the shared unit. For example, two percentage items
        ' give "%".
        Chart_Results.ChartAreas(0).AxisY.Title = Dec_Str

        ' The panel is shown only once the grid and chart are fully built.
        Pan_Display.Visible = True

        'Finally clear all the highlighting from the datagridview
        DGV_Results.ClearSelection()

    End Sub

    Private Sub Btn_Clear_Chart_Click(sender As Object, e As EventArgs) Handles Btn_Clear_Chart.Click
        'Hide the panel and uncheck all of the display parameters
        Pan_Display.Visible = False
        ' Each pass unchecks the first checked index. That shrinks CheckedIndices, and the loop
        ' repeats until no item remains checked.
        While CLB_Parameters.CheckedItems.Count <> 0
            CLB_Parameters.SetItemCheckState(CLB_Parameters.CheckedIndices(0), CheckState.Unchecked)
        End While
    End Sub

    ''' <summary>
    ''' Clearing the selection whenever a row is entered keeps the grid from showing a highlighted
    ''' row.
    ''' </summary>
    Private Sub DGV_Results_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Results.RowEnter
        'Finally clear all the highlighting from the datagridview
        DGV_Results.ClearSelection()
    End Sub

End Class
