' Builds two report tables in m_analysis_data from tables already loaded in m_dataset_db.
' Extract_Jobs_Won_Performance_Analysis writes one row per job won. The row holds cumulative cost
' and profit from the job's latest period, contingency ratios from its risks, and labour shares
' averaged over its periods. Extract_Retention_Analysis writes one row per period of each
' in-progress or completed job, then fixed trailer rows per job and a grand-total row. Each method
' adds its table with Tables.Add, so a second call on the same DataSet fails with a duplicate
' table name unless that table is removed first.
Imports System.Math
Partial Public Class EiFrmTemAnaJobPerf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs through jobs_won jobs in job-number order, joining each one by joo_jobnum to its
    ''' period, risk-decision, offer-risk and ongoing-risk rows. Each job's row is added even when
    ''' it has no period rows.
    ''' </summary>
    Sub Extract_Jobs_Won_Performance_Analysis()

        'Analyse of tendering performance from the profitability perspective of jobs won

        Dim l_av_results(15) As Single
        Dim l_totcontingency(3) As Single

        Dim l_datatable As DataTable
        Dim l_datacolumn As DataColumn
        Dim l_datarow_ana As DataRow
        Dim l_datarow_jo As DataRow
        Dim l_datarow_toj As DataRow
        Dim l_datarow_tdr As DataRow
        Dim l_datarow_jor As DataRow
        Dim l_datarow_tojr As DataRow
        Dim l_jobdata As String
        Dim l_jobdataid As String
        Dim l_datarows_jo() As DataRow
        Dim l_datarows_toj() As DataRow
        Dim l_datarows_tdr() As DataRow
        Dim l_datarows_jor() As DataRow
        Dim l_datarows_tojr() As DataRow
        Dim l_npp As Integer
        Dim l_labcontingency As Single
        Dim l_labadjrisk As Single
        Dim l_completion_status As Integer


        ' Column defaults matter here: a job with no period rows keeps 0 or "" in every figure
        ' column.
        l_datatable = m_analysis_data.Tables.Add("jobswon_analysis")

        l_datacolumn = l_datatable.Columns.Add("joo_jobnum", Type.GetType("System.Int32"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("tji_statusdesc", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_perdesc", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_npp", Type.GetType("System.Int32"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("cou_id", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("cou_name", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("joo_desc", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("joo_sectdesc", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("cli_name", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("joo_bimmodelused", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("joo_type", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("joo_typedesc", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("joo_sizedesc", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_jobcompletionperiod", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_compratio", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_completionbonuspen", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_markupinbid", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_cumulcost", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_cumulprofit", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_cumulprofitpercost", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_labusedwasown", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_labusedwassub", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_inefflab", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_avgpmadjweighting", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_riskcontinbid", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_riskmeacont", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_adjriskcost", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_adjriskcostofcont", Type.GetType("System.Single"))
        l_datacolumn.DefaultValue = 0

        l_jobdata = ""
        ' An empty filter string selects every row, so all identified jobs are taken.
        l_datarows_jo = (m_dataset_db.Tables("jobswon_jobs_identified")).Select(l_jobdata, "joo_jobnum asc")

        For Each l_datarow_jo In l_datarows_jo

            Array.Clear(l_av_results, 0, l_av_results.Length)
            Array.Clear(l_totcontingency, 0, l_totcontingency.Length)

            l_datarow_ana = l_datatable.NewRow

            l_datarow_ana("joo_jobnum") = l_datarow_jo("joo_jobnum")
            l_datarow_ana("tji_statusdesc") = l_datarow_jo("tji_statusdesc")
            l_datarow_ana("cou_id") = l_datarow_jo("cou_id")
            l_datarow_ana("cou_name") = l_datarow_jo("cou_name")
            l_datarow_ana("joo_sectdesc") = l_datarow_jo("joo_sectdesc")
            l_datarow_ana("cli_name") = l_datarow_jo("cli_name")
            l_datarow_ana("joo_type") = l_datarow_jo("joo_type")
            l_datarow_ana("joo_typedesc") = l_datarow_jo("joo_typedesc")
            l_datarow_ana("joo_sizedesc") = l_datarow_jo("joo_sizedesc")

            l_datarow_ana("ad_markupinbid") = l_datarow_jo("tji_markup")

            l_jobdata = "joo_jobnum = " & l_datarow_jo("joo_jobnum")
            ' Ascending period order puts the latest period last, and the cumulative "toj_"
            ' columns are read from that row.
            l_datarows_toj = (m_dataset_db.Tables("teams_ongoing_jobs")).Select(l_jobdata, "toj_per asc") 'necessary if needs to use the last row of this array or more than 1 period

            ' No period rows means no cost, risk or labour figures are computed for the job.
            If l_datarows_toj.Count = 0 Then
                l_datarow_ana("ad_perdesc") = "About to start"
            Else
                ' l_npp is at least 1 inside this branch, so the later division by it is never by
                ' zero.
                l_npp = l_datarows_toj.Count
                l_datarow_ana("ad_npp") = l_npp
                l_datarow_toj = l_datarows_toj(l_datarows_toj.Count - 1)

                ' using the last row performance data or the columns "toj_...." that are cumulative values
                If l_datarow_jo("tji_perfin") = 0 Then
                    ' A tji_perfin of 0 marks the job as not finished, so completion period, ratio
                    ' and bonus/penalty stay at their defaults.
                    l_datarow_ana("ad_perdesc") = "After " & l_datarows_toj.Count & " periods"
                Else
                    l_datarow_ana("ad_perdesc") = "In period " & l_datarow_jo("tji_perfin")
                    l_datarow_ana("ad_jobcompletionperiod") = Format(l_datarow_jo("tji_perfin"), "##")
                    l_datarow_ana("ad_compratio") = l_datarow_toj("toj_compratio")

                    l_jobdataid = l_datarow_jo("tji_compstatus")
                    Text_To_Int_Conversion(l_jobdataid, l_completion_status, 0, "COMPLETION_STATUS")
                    ' A non-negative status stores the early-completion bonus. A negative one
                    ' stores the penalty as a negative amount, so the column is signed: penalty
                    ' 2000 gives -2000.
                    If l_completion_status >= 0 Then
                        l_datarow_ana("ad_completionbonuspen") = l_datarow_toj("toj_bonusearlycomplete")
                    Else
                        l_datarow_ana("ad_completionbonuspen") = (-1) * l_datarow_toj("toj_penalty")
                    End If
                End If

                ' Guards the division; a job with zero cumulative cost keeps 0 for cost, profit
                ' and profit per cost. Example: profit 1500 on cost 12000 gives 12.5.
                If l_datarow_toj("toj_cumulcost") <> 0 Then
                    l_datarow_ana("ad_cumulcost") = l_datarow_toj("toj_cumulcost")
                    l_datarow_ana("ad_cumulprofit") = l_datarow_toj("toj_cumulprofit")
                    l_labcontingency = Round(l_datarow_toj("toj_cumulprofit") / l_datarow_toj("toj_cumulcost") * 100, 1)
                    l_datarow_ana("ad_cumulprofitpercost") = Round(l_labcontingency, 1)
                End If

                'Contingency

                l_jobdata = "joo_jobnum = " & l_datarow_jo("joo_jobnum")
                ' Every risk decision of the job contributes to the three contingency totals.
                l_datarows_tdr = (m_dataset_db.Tables("teams_decisions_risks")).Select(l_jobdata, "joor_num asc") 'gets all risks identified in the jobs

                For Each l_datarow_tdr In l_datarows_tdr

                    l_jobdata = "joo_jobnum = " & l_datarow_jo("joo_jobnum") & " and " & "joor_num = " & l_datarow_tdr("joor_num")
                    l_datarows_jor = (m_dataset_db.Tables("jobs_on_offer_risks")).Select(l_jobdata) 'gets the only row the risk
                    ' Assumes exactly one offer-risk row per job and risk number; the first match
                    ' is used.
                    l_datarow_jor = l_datarows_jor(0)

                    l_totcontingency(1) = l_totcontingency(1) + l_datarow_tdr("tdr_contingency")

                    ' The expected cost uses the mean of columns 3 and 4 of g_riskfact for the
                    ' risk's likelihood, read as a percentage. Example: 20 and 40 give 30%, so an
                    ' impact cost of 10000 adds 3000.
                    l_labcontingency = (g_riskfact(l_datarow_jor("joor_likelihoodid"), 3) + g_riskfact(l_datarow_jor("joor_likelihoodid"), 4)) / 2
                    l_labadjrisk = l_datarow_jor("joor_impactcost") * (l_labcontingency / 100)
                    l_totcontingency(2) = l_totcontingency(2) + l_labadjrisk

                    l_jobdata = "joo_jobnum = " & l_datarow_jo("joo_jobnum") & " and " & "joor_num = " & l_datarow_tdr("joor_num")
                    l_datarows_tojr = (m_dataset_db.Tables("teams_ongoing_jobs_risks")).Select(l_jobdata)

                    ' A risk with no ongoing-risk row adds nothing to the adjusted risk cost.
                    If l_datarows_tojr.Count <> 0 Then
                        l_datarow_tojr = l_datarows_tojr(0)
                        l_totcontingency(3) = l_totcontingency(3) + l_datarow_tojr("tojr_adjriskcost")
                    End If

                Next

                l_datarow_ana("ad_riskcontinbid") = l_totcontingency(1)
                ' The ratio is bid contingency over expected risk cost. Example: 30000 / 20000 =
                ' 1.5 is stored as 1.5, while 50000 / 20000 = 2.5 is capped at 2. With no expected
                ' cost, the column keeps its default 0.
                If l_totcontingency(2) <> 0 Then
                    l_labadjrisk = l_totcontingency(1) / l_totcontingency(2)

                    ' A zero ratio arises only when the bid contingency is zero. Negative ratios
                    ' fall through to Case Else unchanged.
                    Select Case l_labadjrisk
                        Case Is = 0
                            l_labcontingency = 0
                        Case Is >= 2
                            l_labcontingency = 2
                        Case Else
                            l_labcontingency = l_labadjrisk
                    End Select
                    l_datarow_ana("ad_riskmeacont") = Round(l_labcontingency, 1)
                End If

                l_datarow_ana("ad_adjriskcost") = l_totcontingency(3)

                ' Adjusted risk cost as a whole percentage of the bid contingency. Example: 4500
                ' of 30000 gives 15.
                If l_totcontingency(1) <> 0 Then
                    l_datarow_ana("ad_adjriskcostofcont") = Round(l_totcontingency(3) / l_totcontingency(1) * 100, 0)
                End If

                'Phasing of effort

                For Each l_datarow_toj In l_datarows_toj
                    ' This loop reuses l_datarow_toj, so any code that needs the latest period row
                    ' must run before it.
                    l_av_results(1) = l_av_results(1) + l_datarow_toj("toj_ownlaballoc")
                    l_av_results(2) = l_av_results(2) + l_datarow_toj("toj_sublaballoc")
                    l_av_results(3) = l_av_results(3) + l_datarow_toj("toj_inefflab")
                    l_av_results(4) = l_av_results(4) + l_datarow_toj("toj_prjmanadjweighting")
                Next

                ' Shares are taken of own plus subcontract labour. Example: own 300, sub 100 and
                ' inefficient 40 give 75, 25 and 10. Inefficient labour is not in the denominator,
                ' so the three need not sum to 100.
                l_labadjrisk = l_av_results(1) + l_av_results(2)

                If l_labadjrisk <> 0 Then
                    l_labcontingency = l_av_results(1) / l_labadjrisk * 100
                    l_datarow_ana("ad_labusedwasown") = Round(l_labcontingency, 0)
                    l_labcontingency = l_av_results(2) / l_labadjrisk * 100
                    l_datarow_ana("ad_labusedwassub") = Round(l_labcontingency, 0)
                    l_labcontingency = l_av_results(3) / l_labadjrisk * 100
                    l_datarow_ana("ad_inefflab") = Round(l_labcontingency, 0)
                End If

                ' Average project-manager adjustment weighting over all periods, to 2 decimals.
                ' Example: a sum of 3 over 4 periods gives 0.75.
                l_labcontingency = l_av_results(4) / l_npp
                l_datarow_ana("ad_avgpmadjweighting") = Round(l_labcontingency, 2)

            End If

            ' The row is added whether or not the job has started, so every identified job appears
            ' once.
            l_datatable.Rows.Add(l_datarow_ana)

        Next

    End Sub

    ''' <summary>
    ''' Only jobs with status IN_PROGRESS or COMPLETED and at least one period row produce rows.
    ''' Both rely on a matching jobs_on_offer row for the descriptive columns.
    ''' </summary>
    Private Sub Extract_Retention_Analysis()

        'Info extraction for Retention Analysis

        Dim l_retheld As Single
        Dim l_retrepaid As Single
        ' l_tottendretained is cleared for every job, with slot 1 for retention held and slot 2
        ' for retention repaid. l_tottendcomretained is never cleared, so it sums over all jobs
        ' for the final total row.
        Dim l_tottendretained(2) As Single
        Dim l_tottendcomretained(2) As Single
        Dim l_lastper As Integer
        Dim l_completedbeyendcpc As Boolean
        Dim l_join_data As String
        Dim l_datatable As DataTable
        Dim l_datacolumn As DataColumn
        Dim l_datarow_ana As DataRow
        Dim l_datarows_tji() As DataRow
        Dim l_datarows_jo() As DataRow
        Dim l_datarows_toj() As DataRow
        Dim l_datarow_jo As DataRow
        Dim l_datarow_tji As DataRow
        Dim l_datarow_toj As DataRow


        ' Amount columns are strings because values are stored already formatted for display.
        l_datatable = m_analysis_data.Tables.Add("retentionanalysis")

        l_datacolumn = l_datatable.Columns.Add("joo_jobnum", Type.GetType("System.Int32"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("joo_jobnum_disp", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_per", Type.GetType("System.Int32"))
        l_datacolumn.DefaultValue = 0
        l_datacolumn = l_datatable.Columns.Add("ad_per_disp", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("cou_name", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("joo_sectdesc", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("cli_name", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_completed", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_meaval", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_cliret", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_retheld", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""
        l_datacolumn = l_datatable.Columns.Add("ad_retrepaid", Type.GetType("System.String"))
        l_datacolumn.DefaultValue = ""

        l_join_data = "(tji_status = 'IN_PROGRESS' or  tji_status = 'COMPLETED')"
        l_datarows_tji = (m_dataset_db.Tables("teams_jobs_identified")).Select(l_join_data, "joo_jobnum asc")

        For Each l_datarow_tji In l_datarows_tji
            l_join_data = "joo_jobnum = " & l_datarow_tji("joo_jobnum")
            ' Only the first matching offer row is used.
            l_datarows_jo = (m_dataset_db.Tables("jobs_on_offer")).Select(l_join_data) 'necessary if there is more than 1 row
            l_datarow_jo = l_datarows_jo(0)

            l_join_data = "joo_jobnum = " & l_datarow_tji("joo_jobnum")
            l_datarows_toj = (m_dataset_db.Tables("teams_ongoing_jobs")).Select(l_join_data, "toj_per asc")

            If l_datarows_toj.Count <> 0 Then

                ' The flag makes job number, country, sector, client and completion text appear
                ' only on the job's first period row.
                l_completedbeyendcpc = True 'to see that the previous info row about completing is only put on the first table rwo

                'table with data org
                Array.Clear(l_tottendretained, 0, l_tottendretained.Length)

                For Each l_datarow_toj In l_datarows_toj

                    ' Retention held is the measured value times the client retention percentage,
                    ' rounded to a whole number with banker's rounding. Example: 100000 at 5 gives
                    ' 5000.
                    l_retheld = Round(l_datarow_toj("toj_meaval") * (l_datarow_toj("toj_cliret") / 100))

                    l_datarow_ana = l_datatable.NewRow

                    l_datarow_ana("joo_jobnum") = l_datarow_jo("joo_jobnum")
                    l_datarow_ana("ad_per") = l_datarow_toj("toj_per")
                    l_datarow_ana("ad_per_disp") = l_datarow_toj("toj_per")
                    If l_completedbeyendcpc = True Then
                        l_datarow_ana("joo_jobnum_disp") = l_datarow_jo("joo_jobnum")
                        l_datarow_ana("cou_name") = l_datarow_jo("cou_name")
                        l_datarow_ana("joo_sectdesc") = l_datarow_jo("joo_sectdesc")
                        l_datarow_ana("cli_name") = l_datarow_jo("cli_name")
                        If l_datarow_tji("tji_status") = "COMPLETED" Then
                            l_datarow_ana("ad_completed") = "In period " & l_datarow_tji("tji_perfin")
                        Else
                            l_datarow_ana("ad_completed") = "No"
                        End If
                    End If
                    l_completedbeyendcpc = False
                    l_datarow_ana("ad_meaval") = Format(l_datarow_toj("toj_meaval"), "###,##0")
                    l_datarow_ana("ad_cliret") = Format(l_datarow_toj("toj_cliret"), "##0.0 \%")
                    l_datarow_ana("ad_retheld") = Format(l_retheld, "###,##0")

                    l_tottendretained(1) = l_tottendretained(1) + l_retheld

                    l_tottendcomretained(1) = l_tottendcomretained(1) + l_retheld

                    ' In the completion period, half of everything held so far is repaid. Example:
                    ' 15000 held gives 7500. Every other period shows "0".
                    If l_datarow_toj("toj_per") = l_datarow_tji("tji_perfin") Then
                        l_retrepaid = Round(l_tottendretained(1) / 2)
                        l_datarow_ana("ad_retrepaid") = Format(l_retrepaid, "###,##0")
                        l_tottendretained(2) = l_tottendretained(2) + l_retrepaid
                        l_tottendcomretained(2) = l_tottendcomretained(2) + l_retrepaid
                    Else
                        l_datarow_ana("ad_retrepaid") = "0"
                    End If

                    l_datatable.Rows.Add(l_datarow_ana)

                Next

                'data rows processed beyond cpc
                If l_datarow_tji("tji_status") = "COMPLETED" Then
                    ' For a completed job, a further row two periods after completion repays the
                    ' same amount again. It is written only while that period is before TeamCpc,
                    ' or equal to it when g_compstat is 2 and g_tem_eycomp is set.
                    l_lastper = l_datarow_tji("tji_perfin") + 2
                    If l_lastper < TeamCpc Or (l_lastper = TeamCpc And (g_compstat = 2 And g_tem_eycomp = True)) Then
                        l_datarow_ana = l_datatable.NewRow
                        l_datarow_ana("joo_jobnum") = l_datarow_jo("joo_jobnum")
                        l_datarow_ana("ad_per") = l_lastper
                        l_datarow_ana("ad_per_disp") = l_lastper
                        l_datarow_ana("ad_retheld") = "0"
                        l_datarow_ana("ad_retrepaid") = Format(l_retrepaid, "###,##0")
                        l_tottendretained(2) = l_tottendretained(2) + l_retrepaid
                        l_tottendcomretained(2) = l_tottendcomretained(2) + l_retrepaid
                        l_datatable.Rows.Add(l_datarow_ana)
                    End If
                End If

                'data rows from job summary info
                l_datarow_ana = l_datatable.NewRow
                ' The four rows with ad_per 9996 to 9999 carry no period data. Only the 9997 row
                ' holds values: the job's totals held and repaid.
                l_datarow_ana("joo_jobnum") = l_datarow_jo("joo_jobnum")
                l_datarow_ana("ad_per") = 9996
                l_datatable.Rows.Add(l_datarow_ana)

                l_datarow_ana = l_datatable.NewRow
                l_datarow_ana("joo_jobnum") = l_datarow_jo("joo_jobnum")
                l_datarow_ana("ad_per") = 9997
                l_datarow_ana("ad_retheld") = Format(l_tottendretained(1), "###,##0")
                l_datarow_ana("ad_retrepaid") = Format(l_tottendretained(2), "###,##0")
                l_datatable.Rows.Add(l_datarow_ana)

                l_datarow_ana = l_datatable.NewRow
                l_datarow_ana("joo_jobnum") = l_datarow_jo("joo_jobnum")
                l_datarow_ana("ad_per") = 9998
                l_datatable.Rows.Add(l_datarow_ana)

                l_datarow_ana = l_datatable.NewRow
                l_datarow_ana("joo_jobnum") = l_datarow_jo("joo_jobnum")
                l_datarow_ana("ad_per") = 9999
                l_datatable.Rows.Add(l_datarow_ana)

            End If

        Next

        'total row
        l_datarow_ana = l_datatable.NewRow
        ' A job number of 9999 marks the grand-total rows, which use the totals accumulated across
        ' every job.
        l_datarow_ana("joo_jobnum") = 9999
        l_datarow_ana("ad_per") = 9997
        l_datarow_ana("ad_retheld") = Format(l_tottendcomretained(1), "###,##0")
        l_datarow_ana("ad_retrepaid") = Format(l_tottendcomretained(2), "###,##0")
        l_datatable.Rows.Add(l_datarow_ana)

        l_datarow_ana = l_datatable.NewRow
        l_datarow_ana("joo_jobnum") = 9999
        l_datarow_ana("ad_per") = 9998
        l_datatable.Rows.Add(l_datarow_ana)

    End Sub

End Class
