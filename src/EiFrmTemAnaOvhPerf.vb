' Shows a team's history, period by period, for its overhead departments and its marketing. On
' load it reads the team's period status rows and per-overhead staffing rows into m_dataset_db.
' From these it builds an in-memory table with company, agency and total staff and a staffing
' comment for overhead numbers 2 to 4, and binds that table to DGV_Oth. For marketing, three list
' boxes choose the view, the sector measure and the country filter, and each change calls
' Display_Marketing_Information, which refills m_analysis_data through the shared extract routine
' and rebuilds Chart_Mrk and DGV_Mrk. m_loading_screen silences those list handlers while load
' sets their first selections, and Option Strict Off lets DataRow Object values be compared, added
' and assigned directly.
Option Strict Off
Option Explicit On
Public Class EiFrmTemAnaOvhPerf
    ''' <summary>
    ''' Raw database rows, filled once at load: table teams_status (one row per period, joined to
    ''' the period's status and year-quarter) and table teams_status_overheads (one row per period
    ''' and overhead number).
    ''' </summary>
    Dim m_dataset_db As New DataSet
    ''' <summary>
    ''' Holds the otherdepartmentsanalysis table built at load and the periodhistory table.
    ''' Display_Marketing_Information reads periodhistory right after passing this dataset to
    ''' Extract_Period_Analysis.
    ''' </summary>
    Dim m_analysis_data As New DataSet
    ''' <summary>
    ''' True only while load sets the initial list selections, so the three SelectedIndexChanged
    ''' handlers exit at once instead of redrawing against a half-built screen.
    ''' </summary>
    Dim m_loading_screen As Boolean

    ''' <summary>
    ''' Loads the data, builds and binds the other-departments grid, draws the marketing view once,
    ''' then opens the panel named by g_mode_string(1, 1).
    ''' </summary>
    Private Sub EiFrmTemAnaOvhPerf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Rebind_Grids_On_New_List(Me)
        Dim dttab As DataTable
        Dim dtrow As DataRow
        Dim dtrowfound() As DataRow
        Dim dtmat As DataRow
        Dim dtmca As DataRow
        Dim dtcol As DataColumn
        Dim strval As String
        Dim dadat As Data.OleDb.OleDbDataAdapter
        ' ohno walks overhead numbers 2 to 4; intval is the staff threshold used only for the
        ' overstaffing test.
        Dim ohno, intval As Integer
        Dim stfbenchmark, stffactor As Single
        Dim totnumstaff As Single
        Dim stfsta As String
        'Extract indicator tables

        m_loading_screen = True

        ' Both queries take the team number as a parameter. The first is ordered by period so the
        ' analysis rows come out in period order, and the second skips overhead number 0.
        Try
            'load historical performance into memory
            dadat = New Data.OleDb.OleDbDataAdapter("Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per where tem_num = ? and tsf.tsf_per >= 1 and per.per_per = tsf.tsf_per order by tsf.tsf_per", Connection)
            dadat.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            dadat.Fill(m_dataset_db, "teams_status")
            dadat = New Data.OleDb.OleDbDataAdapter("Select * from teams_status_overheads where tem_num = ? and tsfo_per >= " & 1 & " and tsfo_ohno <> 0 order by tsfo_per", Connection)
            dadat.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            dadat.Fill(m_dataset_db, "teams_status_overheads")
        Catch exp As Exception
            ' Any failure while filling shows the message and closes the form, returning before
            ' any table is built, so no later code runs on partly filled data.
            strval = "Failed filling of the datastore in EiFrmTemAnaOvhPerf/EiFrmTemAnaOvhPerf_Load due to :-" & g_crlf_twice & exp.Message
            MsgBox(strval)
            Me.Close()
            Exit Sub
        End Try

        'Create the analysis table
        dttab = m_analysis_data.Tables.Add("otherdepartmentsanalysis")
        'addcolumns to the table
        dtcol = dttab.Columns.Add("ad_per", Type.GetType("System.Int32"))
        dtcol.DefaultValue = 0
        ' Every column except ad_per holds text with an empty default, so formatted numbers such
        ' as "1,234" sit beside blank comments, and the benchmark flag stays blank on all periods
        ' but period 4.
        dtcol = dttab.Columns.Add("per_status", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("per_yearqtr", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_benchmark", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_turnover", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_hocompnumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_hoagennumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_hototalnumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_hocomment", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_qhsecompnumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_qhseagennumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_qhsetotalnumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_qhsecomment", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_meacompnumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_meaagennumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_meatotalnumstaff", Type.GetType("System.String"))
        dtcol.DefaultValue = ""
        dtcol = dttab.Columns.Add("ad_meacomment", Type.GetType("System.String"))
        dtcol.DefaultValue = ""

        ' These assignments happen while m_loading_screen is True, so the list handlers' layout
        ' and redraw code does not run here; the single draw follows once the flag is cleared.
        LB_Mrk_Type.SelectedIndex = 0
        LB_Mrk_Cou.SelectedIndex = 0
        LB_Mrk_Sec_Choice.SelectedIndex = 0

        m_loading_screen = False
        Call Display_Marketing_Information()

        'build the analysis rows from the historical performance
        For Each dtmat In m_dataset_db.Tables("teams_status").Select
            'load data
            dtrow = dttab.NewRow
            ' Copies the period number, status and year-quarter straight from the joined period
            ' columns.
            dtrow("ad_per") = dtmat("tsf_per")
            dtrow("per_status") = dtmat("per_status")
            dtrow("per_yearqtr") = dtmat("per_yearqtr")
            If dtmat("tsf_per") = 4 Then dtrow("ad_benchmark") = "YES"
            ' "###,##0" adds thousands separators and drops decimals, e.g. 1234567 becomes
            ' "1,234,567".
            dtrow("ad_turnover") = Format(dtmat("tsf_actval"), "###,##0")
            For ohno = 2 To 4
                strval = "tsfo_per = " & dtmat("tsf_per") & " and " & "tsfo_ohno = " & ohno
                ' Finds this period's row for the current overhead number. The code needs one for
                ' every period and each of 2, 3 and 4; an empty result makes dtrowfound(0) throw,
                ' and this part of load has no handler.
                dtrowfound = m_dataset_db.Tables("teams_status_overheads").Select(strval)
                dtmca = dtrowfound(0)
                ' Total staff is company plus agency staff, e.g. 3 + 2 = 5; it feeds both the
                ' total column and the overstaffing test below.
                totnumstaff = dtmca("tsfo_ovhcompnumstaff") + dtmca("tsfo_ovhagennumstaff")
                ' Each overhead number fills its own three staff columns and picks its own
                ' benchmark global and effort-ratio column for the classification that follows.
                Select Case ohno
                    Case 2
                        dtrow("ad_hocompnumstaff") = dtmca("tsfo_ovhcompnumstaff")
                        dtrow("ad_hoagennumstaff") = dtmca("tsfo_ovhagennumstaff")
                        dtrow("ad_hototalnumstaff") = totnumstaff
                        stfbenchmark = g_histbenchhostaff
                        stffactor = dtmat("tsf_hoeffortratio")
                    Case 3
                        dtrow("ad_qhsecompnumstaff") = dtmca("tsfo_ovhcompnumstaff")
                        dtrow("ad_qhseagennumstaff") = dtmca("tsfo_ovhagennumstaff")
                        dtrow("ad_qhsetotalnumstaff") = totnumstaff
                        stfbenchmark = g_histbenchqhsestaff
                        stffactor = dtmat("tsf_qhseeffortratio")
                    Case 4
                        dtrow("ad_meacompnumstaff") = dtmca("tsfo_ovhcompnumstaff")
                        dtrow("ad_meaagennumstaff") = dtmca("tsfo_ovhagennumstaff")
                        dtrow("ad_meatotalnumstaff") = totnumstaff
                        stfbenchmark = g_histbenchmeastaff
                        stffactor = dtmat("tsf_meaeffortratio")
                End Select
                ' Bands for the effort ratio: exactly 0 is unstaffed; below 0.5 (negatives
                ' included) is significant; 0.5 to under 0.8 is noticeable; 0.8 to under 1.0 is
                ' slight; 1.0 to 2.0 is blank. For example, 0.65 gives "Noticeable understaffing".
                Select Case stffactor
                    Case 0.0
                        stfsta = "Unstaffed department"
                    Case Is < 0.5
                        stfsta = "Significant understaffing"
                    Case Is < 0.8
                        stfsta = "Noticeable understaffing"
                    Case Is < 1.0
                        stfsta = "Slight understaffing"
                    Case Is <= 2.0
                        stfsta = ""
                    Case Else
                        stfsta = ""
                        ' A ratio above 2 alone is not enough. The turnover-based threshold is 1 +
                        ' Int(turnover / level * benchmark); e.g. turnover 3000, level 1000 and
                        ' benchmark 2 give 6, so intval is 7.
                        intval = 1 + Int(dtmat("tsf_actval") / g_histbenchohturnlvl * stfbenchmark)
                        ' With intval 7, overstaffing is reported only when total staff is 9 or
                        ' more; otherwise the comment stays blank.
                        If totnumstaff >= intval + 2 Then
                            stfsta = "Significant overstaffing"
                        End If
                End Select
                ' Writes the comment into the column for the same overhead number whose staff
                ' columns were filled above.
                Select Case ohno
                    Case 2
                        dtrow("ad_hocomment") = stfsta
                    Case 3
                        dtrow("ad_qhsecomment") = stfsta
                    Case 4
                        dtrow("ad_meacomment") = stfsta
                End Select
            Next ohno
            ' The row is added only after all three overhead numbers have filled it.
            dttab.Rows.Add(dtrow)
        Next
        ' Binding happens after every row exists, so the grid shows the finished table in one
        ' pass.
        Bindingsource_Oth.DataSource = m_analysis_data
        Bindingsource_Oth.DataMember = "otherdepartmentsanalysis"

        ' Columns are looked up by the analysis column names. A name missing from DGV_Oth returns
        ' Nothing, and setting its style then throws.
        DGV_Oth.Columns("ad_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Oth.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Oth.Columns("ad_turnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_hocompnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_hoagennumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_hototalnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_qhsecompnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_qhseagennumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_qhsetotalnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_meacompnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_meaagennumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Oth.Columns("ad_meatotalnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' g_mode_string(1, 1) picks the panel to open. Any other value, such as "FIXED", calls
        ' neither branch and leaves both panels as the designer set them.
        Select Case g_mode_string(1, 1)
            Case "MARKETING"
                Call lbl_choice_Click(lbl_choice_mrk, EventArgs.Empty)
            Case "HEAD OFFICE"
                Call lbl_choice_Click(lbl_choice_oth, EventArgs.Empty)
        End Select
    End Sub
    ''' <summary>
    ''' Writes five pairs of mode and value into g_mode_string, then replaces EiFrmTemAnaMcr.
    ''' Closing it and setting the My.Forms default instance to Nothing makes the Show call work on
    ''' a newly created form, not the closed one, and the settings are written before that form is
    ''' created.
    ''' </summary>
    Private Sub Mnu_Management_Consultants_Report_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mnu_Management_Consultants_Report.Click

        g_mode_string(1, 1) = "FIXED"
        g_mode_string(1, 2) = "OVH"
        g_mode_string(2, 1) = "CHOICE"
        g_mode_string(2, 2) = "[ALL]"
        g_mode_string(3, 1) = "FIXED"
        g_mode_string(3, 2) = "[ALL]"
        g_mode_string(4, 1) = "CHOICE"
        g_mode_string(4, 2) = "[ALL]"
        g_mode_string(5, 1) = "CHOICE"
        g_mode_string(5, 2) = "[ALL]"

        My.Forms.EiFrmTemAnaMcr.Close()
        My.Forms.EiFrmTemAnaMcr = Nothing
        My.Forms.EiFrmTemAnaMcr.Show()
    End Sub
    ''' <summary>
    ''' Acts like a two-tab switch: both labels get the unselected colours and both panels are
    ''' hidden, then the sender is highlighted and its panel shown by matching the control name.
    ''' Load calls this directly, so sender must always be a Label or CType throws.
    ''' </summary>
    Private Sub lbl_choice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_choice_oth.Click, lbl_choice_mrk.Click
        Dim pan_sel As Label

        pan_sel = CType(sender, Label)

        lbl_choice_mrk.ForeColor = Color.Black
        lbl_choice_mrk.BackColor = Color.FromArgb(206, 200, 170)
        lbl_choice_oth.ForeColor = Color.Black
        lbl_choice_oth.BackColor = Color.FromArgb(206, 200, 170)

        Pan_Mrk.Visible = False
        Pan_Oth.Visible = False

        pan_sel.ForeColor = Color.White
        pan_sel.BackColor = Color.FromArgb(107, 99, 61)

        Select Case pan_sel.Name
            Case "lbl_choice_mrk"
                Pan_Mrk.Visible = True
            Case "lbl_choice_oth"
                Pan_Oth.Visible = True
        End Select
    End Sub

    'Marketing activity
    Private Sub LB_Mrk_Type_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Mrk_Type.SelectedIndexChanged
        ' Skips layout and redraw while load is still setting initial selections.
        If m_loading_screen = True Then Exit Sub

        ' Lays the lists out left to right with a 5-pixel gap. In overall mode the country list
        ' follows the type list; in by-sector mode the sector list takes that place and pushes the
        ' country list right. For example, a type list at Left 10 and Width 100 puts the next list
        ' at 115.
        Select Case LB_Mrk_Type.SelectedIndex
            Case 0
                LB_Mrk_Cou.Left = LB_Mrk_Type.Left + LB_Mrk_Type.Width + 5
            Case 1
                LB_Mrk_Sec_Choice.Left = LB_Mrk_Type.Left + LB_Mrk_Type.Width + 5
                LB_Mrk_Cou.Left = LB_Mrk_Sec_Choice.Left + LB_Mrk_Sec_Choice.Width + 5
        End Select

        ' The sector list is hidden first and shown again only in by-sector mode.
        LB_Mrk_Sec_Choice.Visible = False

        Select Case LB_Mrk_Type.SelectedIndex
            Case 0
                ' Resetting a list to index 0 raises its own handler when the index actually
                ' changes, and that handler also redraws, so the display can run before the
                ' explicit call below.
                LB_Mrk_Cou.SelectedIndex = 0
                LB_Mrk_Cou.Visible = True
            Case 1
                LB_Mrk_Sec_Choice.SelectedIndex = 0
                LB_Mrk_Sec_Choice.Visible = True
                LB_Mrk_Cou.SelectedIndex = 0
        End Select

        'redraw chart
        Call Display_Marketing_Information()
    End Sub
    Private Sub LB_Mrk_Sec_Choice_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Mrk_Sec_Choice.SelectedIndexChanged
        If m_loading_screen = True Then Exit Sub

        LB_Mrk_Cou.Visible = False
        ' The country filter is shown only for sector measures 0 and 1. For measure 2 it is
        ' hidden, and the display passes 0 instead of the country index.
        If LB_Mrk_Sec_Choice.SelectedIndex <= 1 Then LB_Mrk_Cou.Visible = True

        'redraw chart
        Call Display_Marketing_Information()
    End Sub
    Private Sub LB_Mrk_Cou_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Mrk_Cou.SelectedIndexChanged
        ' Same guard as the other list handlers; otherwise any country change redraws with the new
        ' filter.
        If m_loading_screen = True Then Exit Sub

        'redraw chart
        Call Display_Marketing_Information()
    End Sub
    ''' <summary>
    ''' Rebuilds Chart_Mrk and DGV_Mrk from scratch on each call, after refreshing periodhistory.
    ''' Rows there are keyed by ad_per, ad_sect and ad_ohno, with sector 0 holding the overall
    ''' figures and sectors 1 to 5 the breakdown. Every lookup for periods 1 to g_tem_last_per takes
    ''' the first match and throws if that row is missing.
    ''' </summary>
    Private Sub Display_Marketing_Information()
        Dim dtrow As DataRow
        Dim dtsecrow As DataRow
        Dim dtrowfound() As DataRow
        Dim dtsecfound() As DataRow
        Dim serseq, perseq, c_value As Integer
        Dim string1, string2, string3 As String
        Dim seriesdef = New DataVisualization.Charting.Series
        'draw chart
        Chart_Mrk.Series.Clear()
        ' Gridlines are switched off and the X interval is 1, so every period gets its own label.
        Chart_Mrk.ChartAreas(0).AxisX.MajorGrid.LineWidth = 0
        Chart_Mrk.ChartAreas(0).AxisY.MajorGrid.LineWidth = 0
        Chart_Mrk.ChartAreas(0).AxisX.Interval = 1
        Chart_Mrk.ChartAreas(0).AxisX.Title = "Period"
        lbl_sector_ai.Text = ""
        Select Case LB_Mrk_Type.SelectedIndex
            Case 0  'overall
                'extract appropriate data
                Call EiModSubsShared.Extract_Period_Analysis(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, LB_Mrk_Cou.SelectedIndex)
                Chart_Mrk.ChartAreas(0).AxisY.Title = "millions"

                seriesdef = Chart_Mrk.Series.Add(0)
                seriesdef.Name = "Prequalified for"
                seriesdef.ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                ' The series colour is read from g_colour(2) to g_colour(4) right after this call,
                ' so the call must come before each colour assignment.
                Call EiModSubsShared.Extract_Graphical_Colours(2, 1)
                seriesdef.Color = Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))
                For perseq = 1 To g_tem_last_per
                    string1 = "ad_per = " & perseq & " and ad_sect = " & 0 & " and ad_ohno = " & 0
                    dtrowfound = m_analysis_data.Tables("periodhistory").Select(string1)
                    dtrow = dtrowfound(0)
                    ' The prequalified value is the bottom segment of each stacked column.
                    seriesdef.Points.AddXY(dtrow("ad_per"), dtrow("ad_mrkpreqval"))
                Next
                seriesdef = Chart_Mrk.Series.Add(1)
                seriesdef.Name = "Rest of market"
                seriesdef.ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                Call EiModSubsShared.Extract_Graphical_Colours(2, 2)
                seriesdef.Color = Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))
                For perseq = 1 To g_tem_last_per
                    string1 = "ad_per = " & perseq & " and ad_sect = " & 0 & " and ad_ohno = " & 0
                    dtrowfound = m_analysis_data.Tables("periodhistory").Select(string1)
                    dtrow = dtrowfound(0)
                    ' The top segment is market value minus prequalified value, so the whole
                    ' column equals the market. For example, market 50 and prequalified 12 give 38
                    ' on top and a column of height 50.
                    c_value = dtrow("ad_mrkval") - dtrow("ad_mrkpreqval")
                    seriesdef.Points.AddXY(dtrow("ad_per"), c_value)
                Next

                ' The axes are rescaled only after both series have all their points.
                Chart_Mrk.ChartAreas(0).RecalculateAxesScale()
            Case 1  'by sector
                ' Measures 0 and 1 respect the country filter; any other measure extracts with
                ' filter 0.
                Select Case LB_Mrk_Sec_Choice.SelectedIndex
                    Case 0, 1
                        'extract appropriate data
                        Call EiModSubsShared.Extract_Period_Analysis(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, LB_Mrk_Cou.SelectedIndex)
                    Case Else
                        'extract appropriate data
                        Call EiModSubsShared.Extract_Period_Analysis(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, 0)
                End Select

                'Arrange additional information
                string1 = ""
                ' The note is chosen by SelectedIndex - 1: measure 1 shows the job-size breakdown
                ' note, measure 2 shows the preference legend, and measure 0 falls to Case Else
                ' and shows no note.
                Select Case LB_Mrk_Sec_Choice.SelectedIndex - 1
                    Case 0  'preqval
                        string1 = "The information shown in brackets is the breakdown of jobs identified by sector (large, medium, small jobs)"
                    Case 1  'prequalification jobs
                        string1 = "Preferences are shown in brackets, and are as follows: " & g_crlf_single & _
                                    " Country: (Np)=No preference; (pU, pO)=Prefer UK, Overseas jobs respectively" & g_crlf_single & _
                                    "Job size: (Np)=No preference; (pL, pM, pS)=Prefer large, medium, small jobs respectively"
                    Case Else
                End Select
                lbl_sector_ai.Text = string1

                'cycle around and draw the required information
                For serseq = 1 To 5
                    'create the required series
                    seriesdef = Chart_Mrk.Series.Add(serseq - 1)
                    seriesdef.Name = SectorStandards(serseq, 2)
                    seriesdef.ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                    Call EiModSubsShared.Extract_Graphical_Colours(1, serseq)
                    seriesdef.Color = Color.FromArgb(g_colour(2), g_colour(3), g_colour(4))
                    For perseq = 1 To g_tem_last_per
                        string1 = "ad_per = " & perseq & " and ad_sect = " & serseq
                        dtsecfound = m_analysis_data.Tables("periodhistory").Select(string1)
                        dtsecrow = dtsecfound(0)
                        ' Measure 0 charts the prequalified value, measure 1 the sum of large,
                        ' medium and small job counts, and measure 2 the sector's marketing
                        ' effort.
                        Select Case LB_Mrk_Sec_Choice.SelectedIndex
                            Case 0  'preqval
                                c_value = dtsecrow("ad_mrkpreqval")
                            Case 1  'prequalification jobs
                                c_value = dtsecrow("ad_mrkpreqnumjobl") + dtsecrow("ad_mrkpreqnumjobm") + dtsecrow("ad_mrkpreqnumjobs")
                            Case 2  'marketing effort
                                c_value = dtsecrow("ad_secmrkeffort")
                        End Select
                        seriesdef.Points.AddXY(dtsecrow("ad_per"), c_value)
                    Next
                Next
        End Select

        'Display the appropriate data in the data grid view
        DGV_Mrk.Columns.Clear()
        DGV_Mrk.Rows.Clear()
        Select Case LB_Mrk_Type.SelectedIndex
            Case 0  'overall
                'create the columns
                DGV_Mrk.ColumnCount = g_tem_last_per + 1
                DGV_Mrk.Columns(0).Width = 150
                DGV_Mrk.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                For perseq = 1 To g_tem_last_per
                    DGV_Mrk.Columns(perseq).Width = 50
                    DGV_Mrk.Columns(perseq).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Next

                'Create the rows
                For serseq = 0 To 6
                    DGV_Mrk.Rows.Add()
                    DGV_Mrk.Rows(serseq).Cells(0).Style.BackColor = Color.LightGray
                Next
                DGV_Mrk.Rows(2).Cells(0).Value = "Value prequalified for"
                DGV_Mrk.Rows(3).Cells(0).Value = "Value available"
                DGV_Mrk.Rows(4).Cells(0).Value = "Market share"
                DGV_Mrk.Rows(6).Cells(0).Value = "No. company staff"

                For perseq = 1 To g_tem_last_per
                    'extract from the table the revenues etc
                    string1 = "ad_per = " & perseq & " and ad_sect = " & 0 & " and ad_ohno = " & 0
                    dtrowfound = m_analysis_data.Tables("periodhistory").Select(string1)
                    dtrow = dtrowfound(0)
                    DGV_Mrk.Rows(0).Cells(perseq).Value = dtrow("ad_per")
                    DGV_Mrk.Rows(0).Cells(perseq).Style.BackColor = Color.LightGray
                    DGV_Mrk.Rows(1).Cells(perseq).Value = dtrow("ad_perdescshort")
                    DGV_Mrk.Rows(1).Cells(perseq).Style.BackColor = Color.LightBlue
                    DGV_Mrk.Rows(2).Cells(perseq).Value = dtrow("ad_mrkpreqval")
                    DGV_Mrk.Rows(3).Cells(perseq).Value = dtrow("ad_mrkval")
                    ' The backslash makes % a literal, so the value is not multiplied by 100: 37
                    ' shows as "37 %".
                    DGV_Mrk.Rows(4).Cells(perseq).Value = Format(dtrow("ad_mrkpreqshare"), "##0 \%")
                    DGV_Mrk.Rows(5).Cells(perseq).Value = ""
                    DGV_Mrk.Rows(6).Cells(perseq).Value = Format(dtrow("ad_ovhmrknumstaff"), "##0")
                Next
            Case 1  'by sector
                'create the columns
                DGV_Mrk.ColumnCount = g_tem_last_per + 1
                DGV_Mrk.Columns(0).Width = 150
                DGV_Mrk.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' Period column width grows with the text each measure produces: 40, 80 or 90.
                For perseq = 1 To g_tem_last_per
                    Select Case LB_Mrk_Sec_Choice.SelectedIndex
                        Case 0
                            DGV_Mrk.Columns(perseq).Width = 40
                        Case 1
                            DGV_Mrk.Columns(perseq).Width = 80
                        Case 2
                            DGV_Mrk.Columns(perseq).Width = 90
                    End Select
                    DGV_Mrk.Columns(perseq).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Next

                'Create the rows
                For serseq = 0 To 7
                    DGV_Mrk.Rows.Add()
                    DGV_Mrk.Rows(serseq).Cells(0).Style.BackColor = Color.LightGray
                    If serseq >= 2 And serseq <= 6 Then DGV_Mrk.Rows(serseq).Cells(0).Value = SectorStandards(serseq - 1, 1)
                Next

                'cycle around and display the appropriate information
                For perseq = 1 To g_tem_last_per
                    'extract from the table the revenues etc
                    string1 = "ad_per = " & perseq & " and ad_sect = " & 0 & " and ad_ohno = " & 0
                    dtrowfound = m_analysis_data.Tables("periodhistory").Select(string1)
                    dtrow = dtrowfound(0)
                    DGV_Mrk.Rows(0).Cells(perseq).Value = dtrow("ad_per")
                    DGV_Mrk.Rows(0).Cells(perseq).Style.BackColor = Color.LightGray
                    DGV_Mrk.Rows(1).Cells(perseq).Value = dtrow("ad_perdescshort")
                    DGV_Mrk.Rows(1).Cells(perseq).Style.BackColor = Color.LightBlue
                    'cycle around and display the information at the various levels
                    For serseq = 1 To 5
                        string1 = "ad_per = " & perseq & " and ad_sect = " & serseq
                        dtsecfound = m_analysis_data.Tables("periodhistory").Select(string1)
                        dtsecrow = dtsecfound(0)
                        Select Case LB_Mrk_Sec_Choice.SelectedIndex
                            Case 0  'preqval
                                c_value = dtsecrow("ad_mrkpreqval")
                                string2 = Format(c_value, "##0")
                            Case 1  'prequalification jobs
                                c_value = dtsecrow("ad_mrkpreqnumjobl") + dtsecrow("ad_mrkpreqnumjobm") + dtsecrow("ad_mrkpreqnumjobs")
                                ' Shows the large, medium and small counts and then their sum,
                                ' e.g. 2, 1 and 3 show as "(2,1,3)  6".
                                string2 = "(" & Format(dtsecrow("ad_mrkpreqnumjobl"), "#0") & "," & _
                                    Format(dtsecrow("ad_mrkpreqnumjobm"), "#0") & "," & _
                                    Format(dtsecrow("ad_mrkpreqnumjobs"), "#0") & ")  " & _
                                    Format(c_value, "#0")
                            Case 2  'marketing effort
                                c_value = dtsecrow("ad_secmrkeffort")
                                ' Preference texts map to the two-letter codes explained in
                                ' lbl_sector_ai. A text not listed leaves string2 or string3 with
                                ' whatever it held before.
                                Select Case dtsecrow("ad_countrypreference")
                                    Case "No preference"
                                        string2 = "Np"
                                    Case "Prefer UK jobs"
                                        string2 = "pU"
                                    Case "Prefer Overseas jobs"
                                        string2 = "pO"
                                End Select
                                Select Case dtsecrow("ad_jobsizepreference")
                                    Case "No preference"
                                        string3 = "Np"
                                    Case "Prefer large jobs"
                                        string3 = "pL"
                                    Case "Prefer medium jobs"
                                        string3 = "pM"
                                    Case "Prefer small jobs"
                                        string3 = "pS"
                                End Select
                                string2 = "(" & string2 & "," & string3 & ")  " & _
                                    Format(c_value, "##0 \%")
                        End Select
                        ' Sector serseq is written to grid row serseq + 1, so sectors 1 to 5 land
                        ' in rows 2 to 6.
                        DGV_Mrk.Rows(serseq + 1).Cells(perseq).Value = string2
                    Next serseq
                    'handle line 7
                    Select Case LB_Mrk_Sec_Choice.SelectedIndex
                        Case 0  'preqval
                            string2 = Format(dtrow("ad_mrkpreqval"), "##0")
                        Case 1  'prequalification jobs
                            c_value = dtrow("ad_mrkpreqnumjobl") + dtrow("ad_mrkpreqnumjobm") + dtrow("ad_mrkpreqnumjobs")
                            string2 = "(" & Format(dtrow("ad_mrkpreqnumjobl"), "#0") & "," & _
                                Format(dtrow("ad_mrkpreqnumjobm"), "#0") & "," & _
                                Format(dtrow("ad_mrkpreqnumjobs"), "#0") & ")  " & _
                                Format(c_value, "#0")
                        Case 2  'marketing effort
                            string2 = Format(100, "##0 \%")
                    End Select
                    DGV_Mrk.Rows(7).Cells(perseq).Value = string2
                Next perseq
        End Select

        ' Clears the default selection so no cell appears highlighted after the rebuild.
        DGV_Mrk.ClearSelection()
    End Sub

End Class
