' Builds an in-memory "jobsummary" table for one job, with one row per completion period. Rows are
' first seeded from the offered job's per-period plan. Past periods from the team's ongoing-job
' records are then merged in, in period order, and a row is created wherever no plan row matches.
' Finally the current or finishing period is labelled from the job's status. It reads
' m_dataset_db, m_row_tji and m_row_joo, and it adds the table to m_analysis_data itself, so a
' second call on the same dataset fails on the duplicate table name.
Imports System.Math
Partial Public Class EiFrmTemAnaJobInd
    Inherits System.Windows.Forms.Form

    Private Sub Extract_Job_Performance_Summary()
        Dim compper, duration, perfin As Integer
        Dim dataarray() As DataRow
        Dim sqlstring, perstart As String
        Dim value As Single
        Dim first_period As Boolean

        ' Only ad_jobper and ad_compper are integers, and ad_compper is the key every later Select
        ' matches on. All other columns hold preformatted display text.
        Dim datatablenew As DataTable = m_analysis_data.Tables.Add("jobsummary")
        Dim datacolumn As DataColumn
        datacolumn = datatablenew.Columns.Add("ad_jobper", GetType(System.Int32))
        datacolumn.DefaultValue = 0
        datacolumn = datatablenew.Columns.Add("ad_planlabman", GetType(System.String))
        datacolumn.DefaultValue = 0
        datacolumn = datatablenew.Columns.Add("ad_planpercomp", GetType(System.String))
        datacolumn.DefaultValue = 0
        datacolumn = datatablenew.Columns.Add("ad_compper", GetType(System.Int32))
        datacolumn.DefaultValue = 0
        datacolumn = datatablenew.Columns.Add("ad_compperdisp", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_status", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_totlaballoc", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_inefflabdelay", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_inefflabovermanning", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_efflab", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_actpercomp", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_compstatus", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_totprofit", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_profitpercost", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_cumultotprofit", GetType(System.String))
        datacolumn.DefaultValue = ""
        datacolumn = datatablenew.Columns.Add("ad_cumulprofitpercost", GetType(System.String))
        datacolumn.DefaultValue = ""

        ' Each plan period yields one row with plan figures only. The actual-data columns keep
        ' their defaults until a matching past period fills them.
        For Each dataprevrow As DataRow In m_dataset_db.Tables("jobs_on_offer_period_details").Rows
            Dim datarow As DataRow = datatablenew.NewRow
            datarow("ad_jobper") = dataprevrow("joop_per")
            datarow("ad_planlabman") = Format(dataprevrow("joop_estlabman"), "###,##0")
            datarow("ad_planpercomp") = Format(dataprevrow("joop_planpercomp"), "##0 \%")
            ' Converts the plan's relative period into an absolute completion period. For example,
            ' tji_per 4 and joop_per 2 give 4 + 1 + 2 = 7, which is the value matched against
            ' toj_per below.
            compper = CInt(m_row_tji("tji_per") + 1 + dataprevrow("joop_per"))
            datarow("ad_compper") = compper
            datatablenew.Rows.Add(datarow)
        Next

        'Apply the plan, actual and variance data in order of period
        Dim rowsongoingjob() As DataRow = m_dataset_db.Tables("teams_ongoing_jobs").Select("", "toj_per")
        For Each rowongoingjob As DataRow In rowsongoingjob
            compper = rowongoingjob("toj_per")
            sqlstring = "ad_compper = " & compper
            ' Only the first matching row is used. If no plan row has this period, a bare row is
            ' appended whose plan columns keep their defaults.
            Dim rowselected() As DataRow = m_analysis_data.Tables("jobsummary").Select(sqlstring)
            Dim datarow As DataRow
            If rowselected.Count = 0 Then
                datarow = datatablenew.NewRow
                datarow("ad_compper") = compper
                datatablenew.Rows.Add(datarow)
            Else
                datarow = rowselected(0)
            End If
            ' ad_compperdisp is filled only for periods with actual or current data, so plan-only
            ' future rows show no period number.
            datarow("ad_compperdisp") = compper
            datarow("ad_status") = "Past"
            datarow("ad_totlaballoc") = Format(rowongoingjob("toj_totlaballoc"), "###,##0")
            datarow("ad_inefflabdelay") = Format(rowongoingjob("toj_inefflabdelay"), "###,##0.0")
            datarow("ad_inefflabovermanning") = Format(rowongoingjob("toj_inefflabovermanning"), "###,##0.0")
            datarow("ad_efflab") = Format(rowongoingjob("toj_efflab"), "###,##0.0")
            ' Unlike the other figures, the completion percentage is concatenated unformatted.
            datarow("ad_actpercomp") = (rowongoingjob("toj_actpercomp") & " %")
            Select Case rowongoingjob("toj_compsched")
                Case "L" : sqlstring = "Late completing"
                Case "B" : sqlstring = "Behind schedule"
                Case "O" : sqlstring = "On schedule"
                Case "A" : sqlstring = "Ahead of schedule"
            End Select
            datarow("ad_compstatus") = sqlstring
            datarow("ad_totprofit") = Format(rowongoingjob("toj_totprofit"), "###,##0")
            ' Profit is expressed as a percentage of cost and rounded to one decimal. For example,
            ' profit 250 on cost 2000 gives 12.5, shown as "12.5 %".
            value = Math.Round(((rowongoingjob("toj_totprofit") / rowongoingjob("toj_totcost")) * 100), 1)
            datarow("ad_profitpercost") = Format(value, "##0.0 \%")
            datarow("ad_cumultotprofit") = Format(rowongoingjob("toj_cumulprofit"), "###,##0")
            ' The same calculation is done on the running totals, so the cumulative figure can
            ' differ from the single-period one.
            value = Math.Round(((rowongoingjob("toj_cumulprofit") / rowongoingjob("toj_cumulcost")) * 100), 1)
            datarow("ad_cumulprofitpercost") = Format(value, "##0.0 \%")
        Next

        'Now do The current/ remaining job periods
        Select Case m_row_tji("tji_status")
            Case "IN_PROGRESS"
                ' The row for period TeamCpc is reused if an earlier pass created it; otherwise it
                ' is appended here.
                sqlstring = "ad_compper = " & TeamCpc
                Dim rowselected() As DataRow = m_analysis_data.Tables("jobsummary").Select(sqlstring)
                Dim datarow As DataRow
                If rowselected.Count = 0 Then
                    datarow = datatablenew.NewRow
                    datarow("ad_compper") = TeamCpc
                    datatablenew.Rows.Add(datarow)
                Else
                    datarow = rowselected(0)
                End If
                datarow("ad_compperdisp") = TeamCpc
                datarow("ad_status") = "Current"
                'Find out whether this period is a past period 
                perstart = ""
                ' The duration calculation and the status branch below read perfin and
                ' first_period after this call.
                Call Current_Job_Period(TeamCpc, m_row_tji("tji_per"), perfin, perstart, first_period)
                ' Planned duration minus the finishing period reported for the current period. For
                ' example, joo_dur 6 and perfin 4 give 2, shown as "3 planned periods left"
                ' because the current period is counted too.
                duration = m_row_joo("joo_dur") - perfin
                Select Case duration
                    Case Is < 0
                        datarow("ad_compstatus") = "OVERRUN; will complete late"
                    Case 0
                        datarow("ad_compstatus") = "FINAL planned period"
                    Case Else
                        ' A positive duration still shows "About to start" when Current_Job_Period
                        ' reports first_period.
                        If first_period = True Then
                            datarow("ad_compstatus") = "About to start"
                        Else
                            datarow("ad_compstatus") = (duration + 1) & " planned periods left"
                        End If
                End Select
            Case "COMPLETED"
                compper = m_row_tji("tji_perfin")
                sqlstring = "ad_compper = " & compper
                dataarray = m_analysis_data.Tables("jobsummary").Select(sqlstring)
                ' dataarray(0) requires a row for tji_perfin to exist already from the plan or
                ' past-period passes. If none matches, the index throws.
                Dim datarow As DataRow = dataarray(0)
                datarow("ad_compstatus") = m_row_tji("tji_statusdesc")
        End Select
    End Sub

End Class
