' Builds a per-job retention analysis for one team and period when the form loads, and shows the
' team's period totals in two labels. Four OLE DB queries, filtered by g_tem_num and
' g_period_chosen, fill one DataSet. A table named "retentionanalysis" is then built in memory in
' a second DataSet. A first pass adds one row per job ongoing in the period; a second pass adds or
' updates rows for recently completed jobs, recording half their total retention as repaid.
' Bindingsource_Ad then takes the table, and the grid headers are aligned by the table's column
' names.
Imports System.Data
Imports System.Data.OleDb
Imports WindowsApplication1.EiModSubsPm

Public Class EiFrmTemDDRet

    ''' <summary>
    ''' g_tem_num and g_period_chosen are joined into the SQL and Select filters as bare numbers, so
    ''' both must hold numeric values before the form loads.
    ''' </summary>
    Private Sub EiFrmTemDDRet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        Dim enDatable As DataTable
        Dim enDatarow As DataRow
        Dim enDatacolumn As DataColumn
        ' Holds the jobs_on_offer row, with its joined cou_name, for whichever job is being
        ' processed.
        Dim enDatarowlast As DataRow = Nothing
        Dim enRetheld As Single
        Dim enDataadapter_joo As OleDbDataAdapter
        Dim enDataadapter_tji As OleDbDataAdapter
        Dim enDataadapter_toj As OleDbDataAdapter
        Dim enDataadapter_tsf As OleDbDataAdapter
        Dim endataset_jobs As New DataSet
        Dim endataset_totals As New DataSet
        Dim Sqlstring As String
        Dim enDatarow_job As DataRow
        Dim enDatarow_jobs() As DataRow
        Dim enDatarow_tji As DataRow
        Dim enDatarow_toj() As DataRow
        Dim enDatarow_tsf As DataRow
        ' Running total of retention held by one completed job over every period it was ongoing.
        Dim ensumretheld As Single

        Try
            Sqlstring = "Select joo.*, " & _
                            "       cou.cou_name " & _
                          "from jobs_on_offer as joo, " & _
                               "countrys as cou " & _
                          "where cou.cou_id = joo.cou_id " & _
                          "order by joo.joo_jobnum"
            ' Fill opens Connection if it is closed and closes it again afterwards, so each
            ' adapter can run on its own.
            enDataadapter_joo = New OleDbDataAdapter(Sqlstring, Connection)

            ' The join in the where clause keeps only jobs whose cou_id matches a country.
            enDataadapter_joo.Fill(endataset_jobs, "jobs_on_offer")

            'We find the records of the jobs identified in the team that are completed
            Sqlstring = "Select * " & _
                          "from teams_jobs_identified " & _
                          "where tem_num = " & g_tem_num & _
                          " and tji_status = '" & "COMPLETED" & "'"
            ' Completed jobs for every period are loaded; the period test is made later, in code.
            enDataadapter_tji = New OleDbDataAdapter(Sqlstring, Connection)

            enDataadapter_tji.Fill(endataset_jobs, "teams_jobs_identified")

            'We fill the teams ongoing jobs file for the selected team
            Sqlstring = "Select * " & _
                          "from teams_ongoing_jobs " & _
                          "where tem_num = " & g_tem_num
            ' All periods are loaded, not just the chosen one, because completed jobs add up
            ' retention over their whole life; the first pass filters to the chosen period in
            ' memory.
            enDataadapter_toj = New OleDbDataAdapter(Sqlstring, Connection)

            enDataadapter_toj.Fill(endataset_jobs, "teams_ongoing_jobs")

            'Then we acess the teams_status record for the elected period
            Sqlstring = "select * " & _
                          "from teams_status " & _
                          "where tem_num = " & g_tem_num & _
                                " and tsf_per = " & g_period_chosen
            enDataadapter_tsf = New OleDbDataAdapter(Sqlstring, Connection)

            ' Only the first row of this table is read, for the total labels.
            enDataadapter_tsf.Fill(endataset_jobs, "teams_status")

        Catch ex As Exception
            ' A failure in any of the four fills lands here, and no part of the analysis is built.
            Sqlstring = "Failed filling of the datastore in EiFrmTemDDRet/EiFrmTemDDRet_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(Sqlstring)

            ' Close does not end this handler, so Exit Sub is what stops the code below from
            ' running against unfilled tables.
            Me.Close()
            Exit Sub
        End Try

        'Now we create the datatable in which we will place our results and that is linked to the datagrid
        enDatable = endataset_totals.Tables.Add("retentionanalysis")

        'We create the columns
        enDatacolumn = enDatable.Columns.Add("joo_jobnum", _
                                     Type.GetType("System.Int32"))
        enDatacolumn.DefaultValue = 0

        ' This column gets cou_id, not the joined cou_name.
        enDatacolumn = enDatable.Columns.Add("ad_countryid", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        enDatacolumn = enDatable.Columns.Add("ad_sectdesc", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        enDatacolumn = enDatable.Columns.Add("ad_client", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        ' Completion and repaid columns stay at their empty defaults unless the second pass fills
        ' them.
        enDatacolumn = enDatable.Columns.Add("ad_completedin", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        enDatacolumn = enDatable.Columns.Add("ad_measuredvalue", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        enDatacolumn = enDatable.Columns.Add("ad_clientretention", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        enDatacolumn = enDatable.Columns.Add("ad_retentionheld", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        enDatacolumn = enDatable.Columns.Add("ad_retentionrepaid", _
                                     Type.GetType("System.String"))
        enDatacolumn.DefaultValue = ""

        'We obtain the ongoing jobs for the team in the chosen period
        Sqlstring = "toj_per = " & g_period_chosen
        ' For Each reads this array once, so reusing enDatarow_jobs inside the loop does not
        ' change what is iterated.
        enDatarow_jobs = endataset_jobs.Tables("teams_ongoing_jobs").Select(Sqlstring, "joo_jobnum asc")
        For Each enDatarow_job In enDatarow_jobs
            Sqlstring = "joo_jobnum = " & enDatarow_job("joo_jobnum")
            enDatarow_jobs = endataset_jobs.Tables("jobs_on_offer").Select(Sqlstring)
            ' Only the first matching offer is used; one jobs_on_offer row per job number is
            ' expected.
            enDatarowlast = enDatarow_jobs(0)

            ' Held equals measured value times retention percent, e.g. 120000 at 5 gives 6000;
            ' Math.Round rounds halves to even by default.
            enRetheld = Math.Round(enDatarow_job("toj_meaval") * (enDatarow_job("toj_cliret") / 100))

            enDatarow = enDatable.NewRow
            enDatarow("joo_jobnum") = enDatarow_job("joo_jobnum")
            enDatarow("ad_countryid") = enDatarowlast("cou_id")
            enDatarow("ad_sectdesc") = enDatarowlast("joo_sectdesc")
            enDatarow("ad_client") = enDatarowlast("cli_name")
            ' "###,##0" gives thousands separators and no decimals, e.g. 1234567 becomes
            ' "1,234,567".
            enDatarow("ad_measuredvalue") = Format(enDatarow_job("toj_meaval"), "###,##0")
            ' The escaped percent sign is printed as a literal and does not scale the value, so 5
            ' becomes "5.00 %".
            enDatarow("ad_clientretention") = Format(enDatarow_job("toj_cliret"), "##0.00 \%")
            enDatarow("ad_retentionheld") = Format(enRetheld, "###,##0")

            'We add the record to the table
            enDatable.Rows.Add(enDatarow)
        Next enDatarow_job

        'Now if some of the jobs have been completed we will add to the table their information

        For Each enDatarow_job In endataset_jobs.Tables("teams_jobs_identified").Rows
            'Analysing only jobs completed in the current or the last but one period
            If enDatarow_job("tji_perfin") = g_period_chosen Or enDatarow_job("tji_perfin") = g_period_chosen - 2 Then
                ' The test above keeps jobs finished in the chosen period or two periods before,
                ' e.g. period 6 keeps 6 and 4.
                Sqlstring = "joo_jobnum = " & enDatarow_job("joo_jobnum")
                enDatarow_jobs = endataset_jobs.Tables("jobs_on_offer").Select(Sqlstring)
                enDatarowlast = enDatarow_jobs(0)

                'We try to find the record of the report of that job in the datatable and if found will work with that record,
                'if not will add the record to it
                Sqlstring = "joo_jobnum = " & enDatarow_job("joo_jobnum")
                ' A match means the job also had an ongoing record in the chosen period, so that
                ' row is updated instead of duplicated.
                enDatarow_jobs = endataset_totals.Tables("retentionanalysis").Select(Sqlstring)

                If enDatarow_jobs.Count = 0 Then
                    'We add the record to the table
                    enDatarow = enDatable.NewRow
                    enDatarow("joo_jobnum") = enDatarow_job("joo_jobnum")
                    ' A job completed but not ongoing in the period gets a row with empty value,
                    ' retention and held columns.
                    enDatarow("ad_countryid") = enDatarowlast("cou_id")
                    enDatarow("ad_sectdesc") = enDatarowlast("joo_sectdesc")
                    enDatarow("ad_client") = enDatarowlast("cli_name")
                    enDatable.Rows.Add(enDatarow)
                Else
                    enDatarow = enDatarow_jobs(0)
                End If

                enDatarow("ad_completedin") = "In period " & enDatarow_job("tji_perfin")

                'We find all the teams_ongoing_jobs records of the job to obtain the retention held on it
                Sqlstring = "joo_jobnum = " & enDatarow_job("joo_jobnum")
                ' Every period's record for this job, already limited to the team by the query.
                enDatarow_toj = endataset_jobs.Tables("teams_ongoing_jobs").Select(Sqlstring, "toj_per asc")

                ensumretheld = 0
                For Each enDatarow_tji In enDatarow_toj

                    ' E.g. 100000 at 5 and 80000 at 5 sum to 5000 + 4000 = 9000.
                    ensumretheld = ensumretheld + (enDatarow_tji("toj_cliret") / 100) * enDatarow_tji("toj_meaval")

                Next enDatarow_tji

                ' Half the summed retention is shown as repaid, so 9000 gives 4500; with no
                ' ongoing records the sum stays 0 and "0" is shown.
                enRetheld = Math.Round(0.5 * ensumretheld)
                enDatarow("ad_retentionrepaid") = Format(enRetheld, "###,##0")

            End If

        Next enDatarow_job

        Bindingsource_Ad.DataSource = endataset_totals
        Bindingsource_Ad.DataMember = "retentionanalysis"
        ' Sorting puts rows that the second pass appended among the others in job-number order.
        Bindingsource_Ad.Sort = "joo_jobnum"

        ' A teams_status row for this team and period has to exist, because this read sits outside
        ' the Try.
        enDatarow_tsf = endataset_jobs.Tables("teams_status").Rows(0)
        lbltsf_retheld.Text = Format(enDatarow_tsf("tsf_retheld"), "###,##0")
        lbltsf_retrepaid.Text = Format(enDatarow_tsf("tsf_retrepaid"), "###,##0")

        ' Title shows the period the figures belong to.
        Me.Text = "Retention Analysis for period " & g_period_chosen

        'We set the alignment of the headers
        DGV_Results.Columns("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_countryid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_completedin").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Number columns have right-aligned headers to line up with their figures, while text and
        ' identifier headers are centred.
        DGV_Results.Columns("ad_measuredvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_clientretention").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_retentionheld").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_retentionrepaid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
End Class
