Imports System.Windows.Forms.DataVisualization
Public Class EiFrmTemIiMt
    Dim m_analysis_data As New DataSet, m_dataset_db As New DataSet, m_npta As Integer, m_loading_screen As Boolean
    Private Sub MarketTrendForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dset_adp As OleDb.OleDbDataAdapter, sqlstr As String
        Try
            'extract organisations details from the database
            sqlstr = "select cli.*, " & _
                     "       cou.cou_name" & _
                     " from clients as cli, " & _
                     "       countrys as cou" & _
                     " where cli_beingused and cou.cou_id = cli.cou_id" & _
                     " order by cli_name"
            'and load that information into the datastore
            dset_adp = New OleDb.OleDbDataAdapter(sqlstr, Connection)
            dset_adp.Fill(m_dataset_db, "clients")
            'extract list of available jobs
            sqlstr = "Select * from jobs_on_offer"
            'and load that information into the datastore
            dset_adp = New OleDb.OleDbDataAdapter(sqlstr, Connection)
            dset_adp.Fill(m_dataset_db, "jobs_on_offer")
        Catch ex As Exception
            sqlstr = "Failed filling of the datastore in " & _
                "MarketTrendForm/MarketTrendForm_Load due to :-" & g_crlf_twice & ex.Message
            ' The error text is shown before the form is closed.
            MsgBox(sqlstr)
            Me.Close()
            Exit Sub
        End Try
        ' While this flag is set, the SelectedIndexChanged handlers exit early, so setting the
        ' four list indexes below does not redraw each view once per change.
        m_loading_screen = True
        'reset the counter for the number of periods to be printed out on the analysis     
        'work out how many periods is worth printing - by sector
        m_npta = TeamCpc + 4
        If m_npta > LevelCount Then m_npta = LevelCount
        LB_Sec_Type.SelectedIndex = 0 : LB_Sec_Cou.SelectedIndex = 0 : Display_Sector_Information()
        LB_Cli_Type.SelectedIndex = 0 : LB_Cli_Cou.SelectedIndex = 0 : Display_Client_Information()
        m_loading_screen = False
        'clear any selection of data
        DGV_Sec.ClearSelection() : DGV_Cli.ClearSelection()
        'display by sector
        lbl_choice_Click(lbl_choice_sec, System.EventArgs.Empty)
    End Sub
    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mnu_item As ToolStripDropDownItem
        Dim mnu_tutor_file As String
        Dim ex As Exception
        mnu_item = sender
        Select Case mnu_item.Name
            Case "Mnu_Help_Umt" : mnu_tutor_file = "market_trend.pdf"
        End Select
        mnu_tutor_file = "http://www.trainingdocs.example/documentation/tutorials/enginuity_tutorial_" & mnu_tutor_file
        Try
            ' Starting the address through the shell opens it in the default browser.
            System.Diagnostics.Process.Start(mnu_tutor_file)
        Catch ex
            MsgBox("Could not start the default browser")
        End Try
    End Sub
    ' amending display characteristics of labels above list boxes
    Private Sub lbl_choice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_choice_cli.Click, lbl_choice_sec.Click
        Dim choose_label As Label
        'amend the colour resulting from selecting this lbl_choice
        choose_label = sender
        ' Both labels and both panels are reset first, so only the clicked label is highlighted
        ' and only one of the two overlapping panels is visible.
        lbl_choice_sec.ForeColor = Color.Black : lbl_choice_sec.BackColor = Color.FromArgb(206, 200, 170)
        lbl_choice_cli.ForeColor = Color.Black : lbl_choice_cli.BackColor = Color.FromArgb(206, 200, 170)
        Pan_Sec.Visible = False : Pan_Cli.Visible = False
        choose_label.ForeColor = Color.White : choose_label.BackColor = Color.FromArgb(107, 99, 61)
        'display the resulting display panel
        Select Case choose_label.Name
            ' Matching is by control Name, so renaming a label in the designer stops its panel
            ' from showing.
            Case "lbl_choice_sec" : Pan_Sec.Visible = True
            Case "lbl_choice_cli" : Pan_Cli.Visible = True
        End Select
    End Sub
    Private Sub LB_Sec_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Sec_Type.SelectedIndexChanged
        ' This and the other list handlers skip redrawing while the form is loading.
        If m_loading_screen Then Exit Sub
        'consider the display of information related to sectors
        Display_Sector_Information()
    End Sub
    Private Sub LB_Sec_Cou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Sec_Cou.SelectedIndexChanged
        If m_loading_screen Then Exit Sub
        'consider the display of information related to sectors
        Display_Sector_Information()
    End Sub
    Private Sub LB_Cli_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Cli_Type.SelectedIndexChanged
        If m_loading_screen Then Exit Sub
        'consider the display of information related to clients
        Display_Client_Information()
    End Sub
    Private Sub LB_Cli_Cou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Cli_Cou.SelectedIndexChanged
        If m_loading_screen Then Exit Sub
        'consider the display of information related to clients
        Display_Client_Information()
    End Sub
    ''' <summary>
    ''' Clearing on every row entry keeps the read-only grid from ever showing a highlighted row.
    ''' </summary>
    Private Sub DGV_Sec_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Sec.RowEnter
        'ensure that no cells are selected
        DGV_Sec.ClearSelection()
    End Sub
    Private Sub DGV_Cli_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Cli.RowEnter
        'ensure that no cells are selected
        DGV_Cli.ClearSelection()
    End Sub
    ''' <summary>
    ''' Rebuilds both the stacked chart and the grid from scratch for the selected measure and
    ''' country filter.
    ''' </summary>
    Private Sub Display_Sector_Information()
        Dim series_array As New DataVisualization.Charting.Series, offset_rep As Single, wk_str As String, per_index As Integer
        Dim offset_num As Single, a_row As DataRow, period_filter As String, lrw As DataRow(), lc As Integer, lr As Integer
        Dim row_title As String
        Dim sect_row As DataRow, sect_rows As DataRow(), num_jobs As Integer
        'recalculate the design information - also ensuring the periodhistory table is in order and then filtering it
        ' to incorporating only the data covering the period of information laid out on the trend analysis card together 
        ' with the current period
        Call Extract_Period_Analysis(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, LB_Sec_Cou.SelectedIndex)
        period_filter = "ad_sect = 0 and ad_ohno = 0"
        lrw = m_analysis_data.Tables("periodhistory").Select(period_filter, "ad_per asc")
        'initialise the chart - titling the axes and setting the interval between the 
        'axis labels to 1 - also removing the gridlines because the "grid" is largely determined 
        'by how the client's shares have been allocate in packages of assorted durations
        Chart_Sec.Series.Clear()
        Chart_Sec.ChartAreas.Item(0).AxisX.MajorGrid.LineWidth = 0
        Chart_Sec.ChartAreas.Item(0).AxisY.MajorGrid.LineWidth = 0
        Chart_Sec.ChartAreas.Item(0).AxisX.Interval = 1
        Chart_Sec.ChartAreas.Item(0).AxisY.TextOrientation = DataVisualization.Charting.TextOrientation.Horizontal
        Chart_Sec.ChartAreas.Item(0).AxisX.Title = "Period"
        lbl_sec_ai.Text = "" : wk_str = ""
        Select Case LB_Sec_Type.SelectedIndex
            Case 0 : wk_str = "(m)"
            Case 1 : wk_str = "%"
            Case 2 : wk_str = "No."
            Case 3 : wk_str = "No."
        End Select
        Chart_Sec.ChartAreas.Item(0).AxisY.Title = wk_str
        'adding additional information at the bottom of the chart for case when tendering is possible 
        wk_str = "Marketing effort will identify jobs available in the current period, highlighted by the green column." & g_crlf_twice
        Select Case LB_Sec_Type.SelectedIndex
            Case 0 : wk_str = wk_str & "The value of work is shown in millions."
            Case 2 : wk_str = wk_str & "The information shown in brackets is the breakdown of jobs by size (large, medium, small jobs)"
            Case 3 : wk_str = wk_str & "The information shown is the average number of risks for a job in a particular sector."
        End Select
        lbl_sec_ai.Text = wk_str
        'charting the information available 
        For lc = 1 To 5
            series_array = Chart_Sec.Series.Add(lc - 1)
            series_array.Name = SectorStandards(lc, 2)
            ' The columns are stacked, so each bar's height is the sum over the five sectors for
            ' that period.
            series_array.ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
            Call Extract_Graphical_Colours(1, lc)
            ' After the call, g_colour(2) to g_colour(4) are read as the red, green and blue parts
            ' of this sector's colour.
            series_array.Color = Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))
            For per_index = 1 To m_npta
                'layout principal expression for selecting data and then adopt it for 
                'pulling information off the expression
                period_filter = "ad_per = " & per_index & " and ad_sect = " & lc
                lrw = m_analysis_data.Tables("periodhistory").Select(period_filter)
                ' Every period from 1 to m_npta must have one row for each sector 1 to 5 in
                ' periodhistory. An empty Select makes lrw(0) throw, and only the first row is
                ' read if there are several.
                a_row = lrw(0)
                Select Case LB_Sec_Type.SelectedIndex
                    Case 0 : offset_rep = a_row("ad_mrkval")
                    Case 1 : offset_rep = a_row("ad_mrkshare")
                    Case 2 : offset_rep = a_row("ad_mrknumjobl") + a_row("ad_mrknumjobm") + a_row("ad_mrknumjobs")
                    Case 3
                        ' The average number of risks per job. For example, 3 + 5 + 4 = 12 risks
                        ' over 8 jobs gives 1.5. With no jobs the chart plots 0 while the grid
                        ' shows "n/a".
                        offset_num = a_row("ad_mrknumriskha") + a_row("ad_mrknumriskma") + a_row("ad_mrknumriskla")
                        If a_row("ad_mrknumjob") <> 0 Then
                            offset_rep = Math.Round(offset_num / a_row("ad_mrknumjob"), 1)
                        Else
                            offset_rep = 0
                        End If
                End Select
                'add the value to the series array
                series_array.Points.AddXY(a_row("ad_per"), offset_rep)
            Next
        Next
        ' The axes are rescaled after all points are added, so the Y range fits the newly selected
        ' measure.
        Chart_Sec.ChartAreas.Item(0).RecalculateAxesScale()
        'amend DGV_Sec - 1| work out how many columns are required in addition to the first which is the row names 
        DGV_Sec.Columns.Clear() : DGV_Sec.Rows.Clear() : DGV_Sec.ColumnCount = m_npta + 1 : DGV_Sec.Columns.Item(0).Width = 150
        DGV_Sec.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        For per_index = 1 To m_npta
            DGV_Sec.Columns.Item(per_index).Width = 40
            DGV_Sec.Columns.Item(per_index).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Select Case LB_Sec_Type.SelectedIndex
                Case 0
                ' Percentages and bracketed job breakdowns need wider columns than plain values.
                Case 1 : DGV_Sec.Columns.Item(per_index).Width = 60
                Case 2 : DGV_Sec.Columns.Item(per_index).Width = 90
                Case 3
            End Select
        Next
        ' Row 0 is period numbers, row 1 short period descriptions, rows 2-6 sectors 1-5, and row
        ' 7 the yellow all-sector total.
        For lc = 0 To 7
            DGV_Sec.Rows.Add() : DGV_Sec.Rows.Item(lc).Cells(0).Style.BackColor = Color.LightGray
            'the content of the first column is defined
            If lc >= 2 And lc <= 6 Then DGV_Sec.Rows.Item(lc).Cells(0).Value = SectorStandards(lc - 1, 1)
            If lc = 7 Then
                For per_index = 1 To m_npta
                    DGV_Sec.Rows.Item(7).Cells(per_index).Style.BackColor = Color.Yellow
                Next
            End If
        Next
        'highlight current performance for the selected sector
        If Not (g_compstat = 2 And g_tem_eycomp) Then
            For lr = 2 To 7
                ' The column index equals the period number, so this marks the current period in
                ' the sector rows and the total row. It relies on TeamCpc not exceeding m_npta.
                DGV_Sec.Rows.Item(lr).Cells(TeamCpc).Style.BackColor = Color.Green
                DGV_Sec.Rows.Item(lr).Cells(TeamCpc).Style.ForeColor = Color.White
            Next
        End If
        'show the period information that's appropriate for printing - examine the history and
        'the current period
        For per_index = 1 To m_npta
            ' The row with ad_sect = 0 and ad_ohno = 0 holds the all-sector figures for the
            ' period, which feed the header rows and the total row.
            period_filter = "ad_per = " & per_index & " and ad_sect = 0 and ad_ohno = 0"
            lrw = m_analysis_data.Tables("periodhistory").Select(period_filter)
            a_row = lrw(0)
            DGV_Sec.Rows.Item(0).Cells(per_index).Value = a_row("ad_per")
            DGV_Sec.Rows.Item(0).Cells(per_index).Style.BackColor = Color.LightGray
            DGV_Sec.Rows.Item(1).Cells(per_index).Value = a_row("ad_perdescshort")
            DGV_Sec.Rows.Item(1).Cells(per_index).Style.BackColor = Color.LightBlue
            'the content of the first column is defined
            For lc = 1 To 5
                'open up filter into periodhistory table - point records for a particular period and sector
                period_filter = "ad_per = " & per_index & " and ad_sect = " & lc
                sect_rows = m_analysis_data.Tables("periodhistory").Select(period_filter)
                'examine record from that table
                sect_row = sect_rows(0)
                Select Case LB_Sec_Type.SelectedIndex
                    Case 0 : row_title = Format(sect_row("ad_mrkval"), "##0")
                    ' The backslash makes the percent sign literal, so the share is shown as
                    ' stored rather than multiplied by 100, e.g. 23 shows as "23 %".
                    Case 1 : row_title = Format(sect_row("ad_mrkshare"), "##0 \%")
                    Case 2
                        num_jobs = sect_row("ad_mrknumjobl") + sect_row("ad_mrknumjobm") + sect_row("ad_mrknumjobs")
                        ' Shows large, medium and small counts, then their sum, e.g. "(2,3,1)  6".
                        row_title = "(" & Format(sect_row("ad_mrknumjobl"), "#0") & "," & _
                            Format(sect_row("ad_mrknumjobm"), "#0") & "," & _
                            Format(sect_row("ad_mrknumjobs"), "#0") & ")  " & _
                            Format(num_jobs, "#0")
                    Case 3
                        offset_num = sect_row("ad_mrknumriskha") + sect_row("ad_mrknumriskma") + sect_row("ad_mrknumriskla")
                        If sect_row("ad_mrknumjob") <> 0 Then
                            offset_rep = Math.Round(offset_num / sect_row("ad_mrknumjob"), 1)
                            row_title = Format(offset_rep, "##0.0")
                        Else
                            row_title = "n/a"
                        End If
                End Select
                DGV_Sec.Rows.Item(lc + 1).Cells(per_index).Value = row_title
            Next
            Select Case LB_Sec_Type.SelectedIndex
                Case 0 : row_title = Format(a_row("ad_mrkval"), "##0")
                ' The total row's share is always the whole market.
                Case 1 : row_title = "100 %"
                Case 2
                    num_jobs = a_row("ad_mrknumjobl") + a_row("ad_mrknumjobm") + a_row("ad_mrknumjobs")
                    row_title = "(" & Format(a_row("ad_mrknumjobl"), "#0") & "," & _
                        Format(a_row("ad_mrknumjobm"), "#0") & "," & _
                        Format(a_row("ad_mrknumjobs"), "#0") & ")  " & _
                        Format(num_jobs, "#0")
                Case 3
                    offset_num = a_row("ad_mrknumriskha") + a_row("ad_mrknumriskma") + a_row("ad_mrknumriskla")
                    If a_row("ad_mrknumjob") <> 0 Then
                        offset_rep = Math.Round(offset_num / a_row("ad_mrknumjob"), 1)
                        row_title = Format(offset_rep, "##0.0")
                    Else
                        row_title = "n/a"
                    End If
            End Select
            DGV_Sec.Rows.Item(7).Cells(per_index).Value = row_title
        Next
        'ensure that no cells remain selected
        DGV_Sec.ClearSelection()
    End Sub
    ''' <summary>
    ''' Rebuilds the client grid with one row per client that has jobs on offer in the shown
    ''' periods.
    ''' </summary>
    Private Sub Display_Client_Information()
        Dim mkt_list As String, m_content As DataRow, mkt_filter As String, lf As DataRow(), lc As Integer, lr As Integer
        ' Index 0 of mkt_array is left unused. Periods 1 to m_npta are stored at their own index.
        Dim mkt_array(m_npta) As Integer, lt As Integer, ltotal As Integer, per_desc As String
        'amend DGV_Cli - work out how many columns are required in addition to the first which is the row names 
        DGV_Cli.Columns.Clear() : DGV_Cli.Rows.Clear() : DGV_Cli.ColumnCount = m_npta + 2
        'fix widths on all but the last two
        DGV_Cli.Columns.Item(0).Width = 190 : DGV_Cli.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGV_Cli.Columns.Item(1).Width = 150 : DGV_Cli.Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        For lc = 2 To m_npta + 1
            DGV_Cli.Columns.Item(lc).Width = 40
            DGV_Cli.Columns.Item(lc).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        'generate rows for the jobs data
        For lc = 0 To 1
            DGV_Cli.Rows.Add() : DGV_Cli.Rows.Item(lc).Cells(0).Style.BackColor = Color.LightGray
            DGV_Cli.Rows.Item(lc).Cells(1).Style.BackColor = Color.LightGray
        Next
        'add period heading
        For lc = 1 To m_npta
            DGV_Cli.Rows.Item(0).Cells(lc + 1).Value = lc
            DGV_Cli.Rows.Item(0).Cells(lc + 1).Style.BackColor = Color.LightGray

            ' The cases are tested in order, so the limits must rise. For example, g_lengthhist 3
            ' and g_ctly 6 give periods 1-3 "Hist", 4-6 "Early" and 7 onward "Later".
            Select Case lc
                Case Is <= g_lengthhist : per_desc = "Hist"
                Case Is <= g_ctly : per_desc = "Early"
                Case Else : per_desc = "Later"
            End Select
            DGV_Cli.Rows.Item(1).Cells(lc + 1).Value = per_desc
            DGV_Cli.Rows.Item(1).Cells(lc + 1).Style.BackColor = Color.LightBlue
        Next
        'change filter to request extraction from the jobs in the datastore
        Select Case LB_Cli_Cou.SelectedIndex
            ' Every branch yields a condition, so the " and ..." clauses appended below always
            ' form a valid expression.
            Case 0 : mkt_list = "cou_id <> ''"
            Case 1 : mkt_list = "cou_id = 'UK'"
            Case 2 : mkt_list = "(not cou_id = 'UK')"
        End Select
        lc = 0
        For Each m_content In m_dataset_db.Tables("clients").Rows
            Array.Clear(mkt_array, 0, mkt_array.Length) : ltotal = 0 : lr = 1
            While lr <= m_npta
                'generate the marketing sector filter for this client in this period
                If LB_Cli_Type.SelectedIndex = 0 Then
                    ' Single quotes in the client name are doubled so the name stays one string
                    ' literal in the Select expression.
                    mkt_filter = mkt_list & " and joo_per = " & lr & " and " & _
                        "cli_name = '" & Replace(m_content("cli_name").ToString(), "'", "''") & "'"
                Else
                    ' The list index is used directly as joo_sect, so the order of LB_Cli_Type
                    ' items after "All sectors" must match the sector numbers.
                    mkt_filter = mkt_list & " and joo_per = " & lr & " and " & _
                        "cli_name = '" & Replace(m_content("cli_name").ToString(), "'", "''") & " ' and " & _
                        "joo_sect = " & LB_Cli_Type.SelectedIndex
                End If
                'extract the set of jobs available for clients
                lf = m_dataset_db.Tables("jobs_on_offer").Select(mkt_filter)
                mkt_array(lr) = lf.Count : ltotal = ltotal + mkt_array(lr)
                lr = lr + 1
            End While
            'implement work to add row and data if there were any jobs to report for this client
            If ltotal <> 0 Then
                ' lc counts the clients added so far. Rows 0 and 1 are headings, so the first
                ' client lands on row 2.
                lc = lc + 1 : DGV_Cli.Rows.Add()
                DGV_Cli.Rows.Item(lc + 1).Cells(0).Value = m_content("cli_name") : DGV_Cli.Rows.Item(lc + 1).Cells(0).Style.BackColor = Color.LightGray
                DGV_Cli.Rows.Item(lc + 1).Cells(1).Value = m_content("cou_name") : DGV_Cli.Rows.Item(lc + 1).Cells(1).Style.BackColor = Color.LightGray
                If Not (g_compstat = 2 And g_tem_eycomp) Then
                    ' Period columns start at index 2, so the current period sits at column 1 +
                    ' TeamCpc.
                    DGV_Cli.Rows.Item(lc + 1).Cells(1 + TeamCpc).Style.BackColor = Color.Green
                    DGV_Cli.Rows.Item(lc + 1).Cells(1 + TeamCpc).Style.ForeColor = Color.White
                End If
                For lt = 1 To m_npta
                    DGV_Cli.Rows.Item(lc + 1).Cells(lt + 1).Value = mkt_array(lt)
                Next
            End If
        Next
        'ensure that no cells remain selected
        DGV_Cli.ClearSelection()
    End Sub
End Class
