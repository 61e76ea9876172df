' Builds a profit analysis screen for the current team's jobs in the chosen period. On load, two
' queries filtered by g_tem_num and g_period_chosen fill a source dataset. Its job rows are copied
' into a separate display table of formatted text, which is bound to DGV_Results through
' Bindingsource_Ad, and the first team status row fills the totals labels. Entering a grid row
' stores that row's job number in m_jobnum and shows a drill-down entry. Clicking the entry hands
' the number to the job details form through JobNumber.
Imports System.Data.OleDb

Public Class EiFrmTemDDPa

    '****************************************************************************************************
    '*                                                                                                  *
    '*                PROFIT ANALYSIS  (DISPLAY ALL PROGRESSED JOBS )                                   *
    '*                                                                                                  *
    '****************************************************************************************************
    'Purpose of screen is  display all teams jobs for a given period...giving the details for each job where available

    Dim m_jobnum As Integer


    ''' <summary>
    ''' Reads the data first, and if either query fails, reports the error and closes the form
    ''' before any table is built or bound.
    ''' </summary>
    Private Sub EiFrmTemDDPa_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim ds_source As DataSet = New DataSet
        Dim ds_target As DataSet = New DataSet
        Dim msg As String
        Dim sqlstring As String
        Dim dr As DataRow
        Dim ldr As DataRow
        Dim drP As DataRow
        Dim da1 As OleDbDataAdapter
        Dim da2 As OleDbDataAdapter

        'Get data     
        'read teams_ongoing_jobs

        Try
            ' Joins each of the team's ongoing jobs for the period to its jobs_on_offer row by job
            ' number, so a job with no offer row is left out. Results come back in job number
            ' order.
            sqlstring = "select toj.*, " & _
                                   "       jof.cou_id, " & _
                                   "       jof.joo_desc, " & _
                                   "       jof.joo_sectdesc, " & _
                                   "       jof.joo_sizedesc, " & _
                                   "       jof.cli_name " & _
                            "from teams_ongoing_jobs as toj, " & _
                            "jobs_on_offer as jof " & _
                            "where toj.tem_num = " & g_tem_num & _
                            " and toj.toj_per = " & g_period_chosen & _
                            " and jof.joo_jobnum = toj.joo_jobnum " & _
                            "order by toj.joo_jobnum"
            da1 = New OleDbDataAdapter(sqlstring, Connection)
            ' The table names given to Fill here and below are the names the loop and the totals
            ' code look up later in ds_source.
            da1.Fill(ds_source, "teams_ongoing_jobs")

            ' Team status rows are filtered by the same team and period, and give the period
            ' totals shown under the grid.
            sqlstring = "select * from teams_status where tem_num = " & g_tem_num & _
                          " and tsf_per = " & g_period_chosen
            da2 = New OleDbDataAdapter(sqlstring, Connection)
            da2.Fill(ds_source, "teams_status")

        Catch ex As Exception
            ' Exit Sub after Close stops the rest of the load from using tables that may not have
            ' been filled.
            msg = "Failed filling of the datastore in EiFrmTemDDPa/EiFrmTemDDPA_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(msg)
            Me.Close()
            Exit Sub
        End Try

        With ds_target
            'Create the single output table
            .Tables.Add("profitanalysis")

            'identify the fields in the target table
            .Tables("profitanalysis").Columns.Add("joo_jobnum", GetType(Integer)).DefaultValue = 0
            ' Every display column except the job number is text, so that values can hold the
            ' thousands-separated strings built in the loop.
            .Tables("profitanalysis").Columns.Add("ad_countryid", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_desc", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_sectdesc", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_sizedesc", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_client", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_measuredvalue", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_earlycompletionbonus", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_jobcost", GetType(String)).DefaultValue = ""
            .Tables("profitanalysis").Columns.Add("ad_jobprofit", GetType(String)).DefaultValue = ""
        End With

        'Read toj table...selected rows will be available in ds_source interrogate each record and store on ds_target

        For Each drP In ds_source.Tables("teams_ongoing_jobs").Rows
            'add a row to the destination table
            dr = ds_target.Tables("profitanalysis").NewRow
            ' Job number and offer details are copied unchanged from the joined query row.
            dr("joo_jobnum") = drP("joo_jobnum")
            dr("ad_countryid") = drP("cou_id")
            dr("ad_desc") = drP("joo_desc")
            dr("ad_sectdesc") = drP("joo_sectdesc")
            dr("ad_sizedesc") = drP("joo_sizedesc")
            dr("ad_client") = drP("cli_name")
            ' Money values are turned into text with a thousands separator and no decimals, so
            ' 1234567 shows as "1,234,567" and 0 shows as "0".
            dr("ad_measuredvalue") = Format(drP("toj_meaval"), "###,##0")
            dr("ad_earlycompletionbonus") = Format(drP("toj_bonusearlycomplete"), "###,##0")
            dr("ad_jobcost") = Format(drP("toj_totcost"), "###,##0")
            dr("ad_jobprofit") = Format(drP("toj_totprofit"), "###,##0")
            ds_target.Tables("profitanalysis").Rows.Add(dr)
        Next drP

        'dataset ready to display on the datagrid via Bindingsource_Ad, sorted by job number
        Bindingsource_Ad.DataSource = ds_target
        ' The binding source shows the profitanalysis table, which is the one filled by the loop
        ' above.
        Bindingsource_Ad.DataMember = "profitanalysis"
        ' Sorting uses the integer job number column, so job 10 follows job 9.
        Bindingsource_Ad.Sort = "joo_jobnum"
        'teams_status...get final information
        ldr = ds_source.Tables("teams_status").Rows(0)
        ' Only the first teams_status row for the team and period is read for the totals.
        lbltsf_meaval.Text = Format(ldr("tsf_meaval"), "###,##0")
        lbltsf_bonusearlycomplete.Text = Format(ldr("tsf_bonusearlycomplete"), "###,##0")
        lbltsf_jobcost.Text = Format(ldr("tsf_jobcost"), "###,##0")

        'Change top caption
        Me.Text = "Profit Analysis for all jobs progressed in period " & g_period_chosen

        'Set up the header alignment of the columns
        DGV_Results.Columns("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Header alignment matches the content: codes and sizes are centred, and the formatted
        ' money columns are right aligned.
        DGV_Results.Columns("ad_countryid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_sizedesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_measuredvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_earlycompletionbonus").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_jobcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_jobprofit").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    ''' <summary>
    ''' Each time a row becomes current, the drill-down list is rebuilt for the job on that row.
    ''' </summary>
    Private Sub Dgv_Results_Rowenter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Results.RowEnter

        'setup drill down options to tem screens, providing a particular option is available
        Setup_Options(e.RowIndex)

    End Sub

    ''' <summary>
    ''' p1 is a grid row index. The option list starts hidden and is shown only when that row holds
    ''' a non-zero job number.
    ''' </summary>
    Private Sub Setup_Options(ByVal p1 As Integer)
        'setup drill down options to tem screens, provided a particular option is available
        'ensure options is hidden at start
        LB_Options_Job_Details.Visible = False
        ' m_jobnum keeps this value so the click handler can use it after the row event has
        ' finished.
        m_jobnum = CInt(DGV_Results.Item("joo_jobnum", p1).Value)
        ' A job number of 0 is the column's default value, so a row with 0 gets no drill-down
        ' entry and the list stays hidden.
        If m_jobnum = 0 Then
            Exit Sub
        End If

        LB_Options_Job_Details.Visible = True
        With LB_Options_Job_Details
            ' Clearing the list first keeps exactly one entry, for the current row's job.
            .Items.Clear()
            .Items.Add("Display details for job " & m_jobnum)
        End With


    End Sub

    Private Sub LB_Options_Job_Details_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options_Job_Details.Click

        ' Passes on the job number captured for the most recently entered row, then closes, clears
        ' and shows the job details form again.
        JobNumber = m_jobnum
        EiFrmTemAnaJobInd.Close()
        EiFrmTemAnaJobInd = Nothing
        EiFrmTemAnaJobInd.Show()

    End Sub
End Class
