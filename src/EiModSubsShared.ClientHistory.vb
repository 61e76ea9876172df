' Builds a "clienthistory" table in p1 that shows, for each selected team and client, the jobs the
' team identified from that client. It also shows how each stage of procurement and delivery added
' points toward the client relationship. Source tables are loaded fresh from Connection into a
' local DataSet, and teams (chosen by p2) and clients (chosen by p3) are then walked team by team,
' client by client and job by job. Each identified job adds detail rows numbered by ad_jrn, while
' points gather in clientperformance. Each client then gets a summary row (ad_summary True) with
' counts, won value, markup and the graded relationship, followed by a row with joo_jobnum 9998.
' p4 collects the rounded scores, and p5 takes the relationship text.
Option Explicit On 
Imports System.Data.OleDb
Partial Module EiModSubsShared
    Public Sub Extract_Client_History(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As String, ByRef p4 As Single, ByRef p5 As String)
        'purpose: extract historical interactions with this specific client
        'p1: dataset containing tables from which to obtain data
        'p2: number of team
        'p3: name of client
        'p4: cumulative performance combined value for identified and awarded jobs for this client as well as for all the other clients of relationships are formed
        'p5: performance appraisal associated with established relationship with client

        Dim templatedt As DataTable
        Dim fieldval, clientnames(), clientdispnames() As String
        Dim thiscolumn As DataColumn
        Dim factor, rrr As Single
        Dim clirel As String
        Dim clientadp, countryadp, jobsadp, teamsadp, teamsjobsidadp, teamsongoingjadp As OleDbDataAdapter
        Dim tempds As New DataSet
        Dim dsccolumn As Integer
        Dim templaterow, clientrow, jobrow, countryrow, teamrow, teamsjobsqualrow, teamsongoingjrow As DataRow
        Dim selstring As String
        Dim selclientrows, seljobrows, selcountryrows, selteamrows, selteamsjobsqualrows, selongoingjrows, selsummaryrows As DataRow()
        Dim j As Integer
        ' jobsqualperformance is a per-client tally, cleared for each client: slot 1 counts
        ' identified jobs, 2 jobs bid on or won, 3 jobs awarded, 7 completed jobs, 8/9/10 those
        ' finished early/on time/late, and 11/12 sum toj_totval and toj_totcost of the finished
        ' ongoing-job rows.
        Dim clientperformance, jobsqualperformance(12), costfraction, totalclientsperformances, tfco, avg As Single
        Dim compval() As String
        Dim clientchosen As Boolean
        Dim prjmgrperformsum, prjmgradjscheduleweighting As Single
        Dim projmgrcount As Integer
        Dim arrivalschedcat As String
        Dim cjp, ajp As Integer
        Dim curjobcompperiod As Integer
        Dim periodflag As Boolean
        ' compval is used from index 1: slot 1 holds the stage description written to ad_reldesc1,
        ' and slot 2 the text passed to Grade_Performance and written to ad_reldesc2.
        Const num_res_elements As Integer = 2

        ReDim compval(num_res_elements)

        ReDim clientnames(100)
        ReDim clientdispnames(100)

        ' Outputs are reset first, so a failed load below leaves p4 at 0 and p5 empty.
        p4 = 0
        p5 = ""
        ' All six tables are read in full from Connection on every call, so the history always
        ' reflects the current stored state rather than an earlier copy.
        Try
            'Fill datasets. Do it in each subroutine in case user gives input before the use of the data
            selstring = "select * from countrys"
            countryadp = New OleDbDataAdapter(selstring, Connection)
            countryadp.Fill(tempds, "countrys")
            selstring = "Select * from clients"
            clientadp = New OleDbDataAdapter(selstring, Connection)
            clientadp.Fill(tempds, "clients")
            selstring = "Select * from jobs_on_offer"
            jobsadp = New OleDbDataAdapter(selstring, Connection)
            jobsadp.Fill(tempds, "jobs_on_offer")
            selstring = "select * from teams"
            teamsadp = New OleDbDataAdapter(selstring, Connection)
            teamsadp.Fill(tempds, "teams")
            selstring = "select * from teams_jobs_identified"
            teamsjobsidadp = New OleDbDataAdapter(selstring, Connection)
            teamsjobsidadp.Fill(tempds, "teams_jobs_identified")
            selstring = "select * from teams_ongoing_jobs"
            teamsongoingjadp = New OleDbDataAdapter(selstring, Connection)
            teamsongoingjadp.Fill(tempds, "teams_ongoing_jobs")
        Catch ex As Exception
            ' On any load failure the routine stops before touching p1, so an existing
            ' clienthistory table stays as it was.
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Client_History")
            Exit Sub
        End Try

        ' Any previous clienthistory table is dropped so each call rebuilds it from scratch with
        ' the schema below.
        If Not p1.Tables("clienthistory") Is Nothing Then p1.Tables.Remove("clienthistory")
        ' Columns get defaults so that detail rows, which set only a few fields, still have usable
        ' values in the rest. For example, ad_clirelformed defaults to True and is cleared only
        ' for clients with no identified job.
        templatedt = p1.Tables.Add("clienthistory")

        'tem_num
        thiscolumn = templatedt.Columns.Add("tem_num", Type.GetType("System.Int32"))
        thiscolumn.DefaultValue = 0
        'ad_summary
        thiscolumn = templatedt.Columns.Add("ad_summary", Type.GetType("System.Boolean"))
        thiscolumn.DefaultValue = False

        'cli_name & cli_name_disp
        thiscolumn = templatedt.Columns.Add("cli_name", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        thiscolumn = templatedt.Columns.Add("cli_name_disp", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'ad_clirelformed
        thiscolumn = templatedt.Columns.Add("ad_clirelformed", Type.GetType("System.Boolean"))
        thiscolumn.DefaultValue = True
        'cli_reldesc
        thiscolumn = templatedt.Columns.Add("cli_reldesc", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cli_relid
        thiscolumn = templatedt.Columns.Add("cli_relid", Type.GetType("System.Int32"))
        thiscolumn.DefaultValue = 0
        'cli_relfac
        thiscolumn = templatedt.Columns.Add("cli_relfac", Type.GetType("System.Int32"))
        thiscolumn.DefaultValue = 0
        'cli_nji
        thiscolumn = templatedt.Columns.Add("cli_nji", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cli_njbf
        thiscolumn = templatedt.Columns.Add("cli_njbf", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cli_njw
        thiscolumn = templatedt.Columns.Add("cli_njw", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'ad_clientnumjobs
        thiscolumn = templatedt.Columns.Add("ad_clientnumjobs", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cli_vww
        thiscolumn = templatedt.Columns.Add("cli_vww", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cli_vww_num
        thiscolumn = templatedt.Columns.Add("cli_vww_num", Type.GetType("System.Single"))
        thiscolumn.DefaultValue = 0
        'cli_peroftot
        thiscolumn = templatedt.Columns.Add("cli_peroftot", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cli_njc,cli_njfe,cli_njfot,cli_njfl
        thiscolumn = templatedt.Columns.Add("cli_njc", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        thiscolumn = templatedt.Columns.Add("cli_njfe", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        thiscolumn = templatedt.Columns.Add("cli_njfot", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        thiscolumn = templatedt.Columns.Add("cli_njfl", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cli_markuppercost
        thiscolumn = templatedt.Columns.Add("cli_markuppercost", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cou_id_cli
        thiscolumn = templatedt.Columns.Add("cou_id_cli", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cou_name_cli
        thiscolumn = templatedt.Columns.Add("cou_name_cli", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'joo_jobnum
        thiscolumn = templatedt.Columns.Add("joo_jobnum", Type.GetType("System.Int32"))
        thiscolumn.DefaultValue = 0
        'joo_jobnum_disp
        thiscolumn = templatedt.Columns.Add("joo_jobnum_disp", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cou_id_job
        thiscolumn = templatedt.Columns.Add("cou_id_job", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'cou_name_job
        thiscolumn = templatedt.Columns.Add("cou_name_job", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'joo_desc
        thiscolumn = templatedt.Columns.Add("joo_desc", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'joo_type
        thiscolumn = templatedt.Columns.Add("joo_type", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'joo_sectdesc
        thiscolumn = templatedt.Columns.Add("joo_sectdesc", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'joo_bimmodelused
        thiscolumn = templatedt.Columns.Add("joo_bimmodelused", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'ad_jrn
        thiscolumn = templatedt.Columns.Add("ad_jrn", Type.GetType("System.Int32"))
        thiscolumn.DefaultValue = 0
        'ad_reldesc1
        thiscolumn = templatedt.Columns.Add("ad_reldesc1", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""
        'ad_reldesc2
        thiscolumn = templatedt.Columns.Add("ad_reldesc2", Type.GetType("System.String"))
        thiscolumn.DefaultValue = ""


        ' "ALL" selects every client whose cli_beingused flag is true. Any other value matches one
        ' client by name, with single quotes doubled so that a name like O'Neil stays a valid
        ' Select literal. Rows come back sorted by cli_name.
        Select Case p3
            Case "ALL"
                selstring = "cli_beingused"
            Case Else
                selstring = "cli_name = '" & Replace(p3, "'", "''") & "'"
        End Select
        selclientrows = tempds.Tables("clients").Select(selstring, "cli_name")

        ' A p2 of 0 takes every team that is not trial-only, and any other value picks that single
        ' team number, both in ascending tem_num order.
        Select Case p2
            Case 0
                selstring = "(not tem_trialonly)"
            Case Else
                selstring = "tem_num = " & p2
        End Select
        selteamrows = tempds.Tables("teams").Select(selstring, "tem_num asc")

        'find teams jobs identified for this client and team

        For Each teamrow In selteamrows
            ' The won-value total is kept per team, because the percentage pass after the client
            ' loop divides by it for that team's summary rows only.
            totalclientsperformances = 0

            For Each clientrow In selclientrows
                ' Every per-client accumulator is reset here, so nothing from the previous client
                ' or team leaks into this client's summary row.
                clientchosen = False

                Array.Clear(jobsqualperformance, 0, jobsqualperformance.Length)


                clientperformance = 0
                tfco = 0
                prjmgrperformsum = 0
                factor = 0
                clirel = ""


                'count appropriate relationship formation factors for each other client by summing up the factors for identfy job

                selstring = "cli_name = '" & Replace(clientrow("cli_name").ToString(), "'", "''") & "' and " &
                            "joo_per <= " & teamrow("tem_cpc")
                seljobrows = tempds.Tables("jobs_on_offer").Select(selstring, "joo_jobnum asc")
                For Each jobrow In seljobrows
                    'find the country of the job
                    selstring = "cou_id = '" & jobrow("cou_id") & "'"
                    selcountryrows = tempds.Tables("countrys").Select(selstring)
                    ' Each job's cou_id must match a country row, since the first match is taken
                    ' without a check for an empty result.
                    countryrow = selcountryrows(0)

                    selstring = "tem_num = " & teamrow("tem_num") & " and " &
                                "joo_jobnum = " & jobrow("joo_jobnum")
                    ' A job counts only if this team has a teams_jobs_identified row for it. The
                    ' first such row supplies the status, bid and ratings used for everything that
                    ' follows.
                    selteamsjobsqualrows = tempds.Tables("teams_jobs_identified").Select(selstring)

                    If selteamsjobsqualrows.Count <> 0 Then
                        teamsjobsqualrow = selteamsjobsqualrows(0)

                        jobsqualperformance(1) += 1

                        ' Marks the client as having a relationship, which later decides between
                        ' grading the score and "No relationship".
                        clientchosen = True

                        'jrn = 1, identifyjob
                        cjp = 1
                        ' The first detail row for a job carries the job's descriptive fields,
                        ' with joo_bimmodelused shown as Yes/No text. Its ad_jrn is 1.
                        templaterow = templatedt.NewRow
                        templaterow("tem_num") = teamrow("tem_num")
                        templaterow("cli_name") = jobrow("cli_name")
                        templaterow("joo_jobnum") = jobrow("joo_jobnum")
                        templaterow("joo_jobnum_disp") = jobrow("joo_jobnum")
                        templaterow("cou_id_job") = jobrow("cou_id")
                        templaterow("cou_name_job") = countryrow("cou_name")
                        templaterow("joo_desc") = jobrow("joo_desc")
                        templaterow("joo_type") = jobrow("joo_type")
                        templaterow("joo_sectdesc") = jobrow("joo_sectdesc")
                        fieldval = "No"
                        If jobrow("joo_bimmodelused") Then fieldval = "Yes"
                        templaterow("joo_bimmodelused") = fieldval
                        templaterow("ad_jrn") = cjp
                        templaterow("ad_reldesc1") = ""
                        templaterow("ad_reldesc2") = ""
                        templatedt.Rows.Add(templaterow)


                        ' cjp is set to 1 again, so the identification row shares ad_jrn 1 with
                        ' the job-details row above it.
                        cjp = 1
                        compval(1) = jobrow("joo_sizedesc") & " job identified in period " & jobrow("joo_per")

                        Grade_Performance("CLI", 2, g_clirelaffprequal, compval(2)) 'we do not use clirelaffprequal any longer because it is a constant in utilities

                        ' Every identified job earns g_clirelaffprequal points, whatever happens
                        ' later in procurement.
                        clientperformance += g_clirelaffprequal

                        templaterow = templatedt.NewRow
                        templaterow("tem_num") = teamrow("tem_num")
                        templaterow("cli_name") = jobrow("cli_name")
                        templaterow("joo_jobnum") = jobrow("joo_jobnum")
                        templaterow("ad_jrn") = cjp
                        templaterow("ad_reldesc1") = compval(1)
                        templaterow("ad_reldesc2") = compval(2)
                        templatedt.Rows.Add(templaterow)

                        ' A job still in PROCUREMENT gets one extra row and no points. All later
                        ' scoring lives in the Else branch, so such a job adds nothing more.
                        If teamsjobsqualrow("tji_status") = "PROCUREMENT" Then
                            cjp += 1
                            compval(1) = "Job at the procurement stage"
                            compval(2) = "none"

                            templaterow = templatedt.NewRow
                            templaterow("tem_num") = teamrow("tem_num")
                            templaterow("cli_name") = jobrow("cli_name")
                            templaterow("joo_jobnum") = jobrow("joo_jobnum")
                            templaterow("ad_jrn") = cjp
                            templaterow("ad_reldesc1") = compval(1)
                            templaterow("ad_reldesc2") = compval(2)
                            templatedt.Rows.Add(templaterow)
                        Else
                            ' Status decides the points for the bid stage. No attempt gives none.
                            ' A win gives g_clirelaffjobwon. A loss is judged by
                            ' tji_reasonforjobloss.
                            Select Case teamsjobsqualrow("tji_status")

                                'CASE 1: No bid has been submitted
                                Case "NO_ATTEMPT_TO_PROCURE"
                                    compval(1) = "No bid submitted"
                                    compval(2) = "none"

                                'CASE 2: Bid submitted and either accepted, rejected due to competitors low bid or rejected due to uncompetitive high bid submitted
                                Case "PROCUREMENT_UNSUCCESSFUL", "IN_PROGRESS", "COMPLETED"

                                    'cusave
                                    jobsqualperformance(2) += 1
                                    If teamsjobsqualrow("tji_status") = "IN_PROGRESS" Or teamsjobsqualrow("tji_status") = "COMPLETED" Then
                                        compval(1) = "Job won"
                                        clientperformance += g_clirelaffjobwon
                                        Grade_Performance("CLI", 2, g_clirelaffjobwon, compval(2))
                                    Else
                                        Select Case teamsjobsqualrow("tji_reasonforjobloss")
                                            ' These three loss codes add no points and set
                                            ' compval(2) to "none".
                                            Case "TMCC", "CAPB", "CRTB"

                                                'client rejected the bid submitted due to procurement criteria not compatible to the team

                                                compval(1) = "Bid rejected due to procurement restrictions"
                                                compval(2) = "none"

                                            'rejected due to bid value
                                            Case "BTL"
                                                'bid value is too low
                                                compval(1) = "Job lost, and uncompetitive low bid submitted"
                                                clientperformance += g_clirelaffuncompbid
                                                Grade_Performance("CLI", 2, g_clirelaffuncompbid, compval(2))
                                            Case Else
                                                'the bid value is too high or a bid was not submitted due to duration/cost limitations

                                                'find what is the highest bid considered acceptable
                                                costfraction = (100 + g_lowbidrejected) / 100 * jobrow("joo_compbidcompetbid")
                                                'inbidtoolow
                                                If teamsjobsqualrow("tji_bid") < costfraction Then
                                                    compval(1) = "Job lost, but a competitive bid was submitted"
                                                    clientperformance += g_clirelaffcompbid
                                                    Grade_Performance("CLI", 2, g_clirelaffcompbid, compval(2))
                                                Else
                                                    compval(1) = "Job lost, and uncompetitive high bid submitted"
                                                    clientperformance += g_clirelaffuncompbid
                                                    Grade_Performance("CLI", 2, g_clirelaffuncompbid, compval(2))
                                                End If
                                        End Select
                                    End If
                            End Select
                            ' This row records the outcome of the bid stage chosen above, under
                            ' the next ad_jrn number.
                            cjp = cjp + 1

                            templaterow = templatedt.NewRow
                            templaterow("tem_num") = teamrow("tem_num")
                            templaterow("cli_name") = jobrow("cli_name")
                            templaterow("joo_jobnum") = jobrow("joo_jobnum")
                            templaterow("ad_jrn") = cjp
                            templaterow("ad_reldesc1") = compval(1)
                            templaterow("ad_reldesc2") = compval(2)
                            templatedt.Rows.Add(templaterow)

                            'count appropriate factors for awarded job
                            If teamsjobsqualrow("tji_status") = "IN_PROGRESS" Or teamsjobsqualrow("tji_status") = "COMPLETED" Then
                                'cuawarded
                                jobsqualperformance(3) += 1

                                ' tfco sums the team's bids on won jobs, so it is the client's won
                                ' value. It also feeds cli_vww and the team total used for
                                ' percentages.
                                tfco = tfco + teamsjobsqualrow("tji_bid")

                                ' Only jobs of type "DB" score the consultant designer's
                                ' expertise.
                                If jobrow("joo_type") = "DB" Then
                                    'prev: tji_exprat between 1 (->advanced) and 5 (robustly traditional). now it is between 5 and 1 (the reverse)
                                    compval(1) = "Expertise of the consultant designer used"
                                    ' tji_exprat is mapped linearly from 1..5 onto worst..best. A
                                    ' rating of 1 gives g_clirelaffworstconsult, 5 gives
                                    ' g_clirelaffbestconsult, and 3 gives the midpoint, since
                                    ' (3-1)/4 = 0.5.
                                    rrr = g_clirelaffworstconsult + (teamsjobsqualrow("tji_exprat") - 1) / 4 * (g_clirelaffbestconsult - g_clirelaffworstconsult)
                                    clientperformance += rrr
                                    Grade_Performance("CLI", 2, rrr, compval(2))

                                    cjp = cjp + 1
                                    templaterow = templatedt.NewRow
                                    templaterow("tem_num") = teamrow("tem_num")
                                    templaterow("cli_name") = jobrow("cli_name")
                                    templaterow("joo_jobnum") = jobrow("joo_jobnum")
                                    templaterow("ad_jrn") = cjp
                                    templaterow("ad_reldesc1") = compval(1)
                                    templaterow("ad_reldesc2") = compval(2)
                                    templatedt.Rows.Add(templaterow)

                                    'BIM aspect
                                    If jobrow("joo_bimmodelused") Then
                                        compval(1) = "BIM experience of the consultant designer used"
                                        ' tji_bimrat is mapped linearly from 1..3 onto
                                        ' least..most. A rating of 2 gives (2-1)/2 = 0.5 of the
                                        ' way from g_clirelaffleastconbim to
                                        ' g_clirelaffmostconbim.
                                        rrr = g_clirelaffleastconbim + (teamsjobsqualrow("tji_bimrat") - 1) / 2 * (g_clirelaffmostconbim - g_clirelaffleastconbim)
                                        clientperformance += rrr
                                        Grade_Performance("CLI", 2, rrr, compval(2))

                                        cjp = cjp + 1
                                        templaterow = templatedt.NewRow
                                        templaterow("tem_num") = teamrow("tem_num")
                                        templaterow("cli_name") = jobrow("cli_name")
                                        templaterow("joo_jobnum") = jobrow("joo_jobnum")
                                        templaterow("ad_jrn") = cjp
                                        templaterow("ad_reldesc1") = compval(1)
                                        templaterow("ad_reldesc2") = compval(2)
                                        templatedt.Rows.Add(templaterow)
                                    End If

                                End If

                                'current and candidate use of project managers.

                                'count the number of project managers that have worked on this job
                                prjmgradjscheduleweighting = 0
                                projmgrcount = 0
                                ' Each finished ongoing-job row for this team and job is counted
                                ' as one project manager. The rows also supply the schedule
                                ' weightings and the value and cost totals used for markup.
                                selstring = "tem_num = " & teamrow("tem_num") &
                                            " and " & "joo_jobnum = " & teamsjobsqualrow("joo_jobnum") &
                                            " and " & "toj_proccomplete"
                                selongoingjrows = tempds.Tables("teams_ongoing_jobs").Select(selstring)
                                For Each teamsongoingjrow In selongoingjrows
                                    projmgrcount += 1
                                    prjmgradjscheduleweighting += teamsongoingjrow("toj_prjmanadjweighting")
                                    jobsqualperformance(11) += teamsongoingjrow("toj_totval")
                                    jobsqualperformance(12) += teamsongoingjrow("toj_totcost")
                                Next teamsongoingjrow
                                ' The project-manager row is added only when at least one such row
                                ' exists, which avoids dividing by a zero count.
                                If projmgrcount <> 0 Then

                                    compval(1) = "Quality of the project manager(s) used"
                                    avg = prjmgradjscheduleweighting / projmgrcount
                                    ' The average weighting is mapped linearly from 1..10 onto
                                    ' worst..best. For example, weightings 4 and 7 average 5.5,
                                    ' giving (5.5-1)/9 = 0.5 of the way from
                                    ' g_clirelaffworstprjman to g_clirelaffbestprjman.
                                    rrr = g_clirelaffworstprjman + (avg - 1) / 9 * (g_clirelaffbestprjman - g_clirelaffworstprjman)
                                    clientperformance += rrr
                                    Grade_Performance("CLI", 2, rrr, compval(2))

                                    cjp = cjp + 1
                                    templaterow = templatedt.NewRow
                                    templaterow("tem_num") = teamrow("tem_num")
                                    templaterow("cli_name") = jobrow("cli_name")
                                    templaterow("joo_jobnum") = jobrow("joo_jobnum")
                                    templaterow("ad_jrn") = cjp
                                    templaterow("ad_reldesc1") = compval(1)
                                    templaterow("ad_reldesc2") = compval(2)
                                    templatedt.Rows.Add(templaterow)
                                End If

                                'after starting a job the team takes also a completion schedule performance into detailed consideration
                                Select Case teamsjobsqualrow("tji_status")
                                    Case "COMPLETED"
                                        'cucompleted
                                        jobsqualperformance(7) += 1

                                        ' rrr is cleared so the completion points come only from
                                        ' the JobSizeStandards entry chosen below.
                                        rrr = 0
                                        'each size corresponds to a different monetary value we should start from a point and will have a different response
                                        Select Case teamsjobsqualrow("tji_compstatus")
                                            Case "E"
                                                jobsqualperformance(8) += 1
                                                arrivalschedcat = "early"
                                                rrr = JobSizeStandards(jobrow("joo_sizeid"), 6)
                                            Case "O"
                                                'cuontime
                                                jobsqualperformance(9) += 1
                                                arrivalschedcat = "on time"
                                                rrr = JobSizeStandards(jobrow("joo_sizeid"), 7)
                                            Case Else
                                                'cucomplate
                                                jobsqualperformance(10) += 1
                                                arrivalschedcat = "late"
                                                rrr = JobSizeStandards(jobrow("joo_sizeid"), 8)
                                        End Select
                                        compval(1) = "Job completed " & arrivalschedcat

                                        clientperformance += rrr
                                        Grade_Performance("CLI", 2, rrr, compval(2))

                                    Case Else
                                        selstring = "tem_num = " & teamrow("tem_num") &
                                                    " and " & "joo_jobnum = " & teamsjobsqualrow("joo_jobnum") &
                                                    " and " & "toj_proccomplete"
                                        ' The same rows are sorted by toj_per descending, so
                                        ' element 0 is the latest period's record, and its
                                        ' toj_compsched gives the current schedule status.
                                        selongoingjrows = tempds.Tables("teams_ongoing_jobs").Select(selstring, "toj_per desc")

                                        ' A won job with no finished ongoing-job rows scores
                                        ' nothing for schedule and is described as not started.
                                        If selongoingjrows.Count = 0 Then
                                            compval(1) = "The job has not started yet"
                                            compval(2) = "none"
                                        Else
                                            teamsongoingjrow = selongoingjrows(0)

                                            Select Case teamsongoingjrow("toj_compsched")
                                                Case "L"
                                                    'the job will finish late, the amount of schedule grade to be deducted depends on the size of the job
                                                    compval(1) = "The job will finish late"
                                                    ' Late is charged with the same size-based column 8
                                                    ' value used for a completed late job.
                                                    rrr = JobSizeStandards(jobrow("joo_sizeid"), 8)
                                                    clientperformance += rrr
                                                    Grade_Performance("CLI", 2, rrr, compval(2))
                                                Case "B"
                                                    ' Behind schedule is scored as late when, after the
                                                    ' call, curjobcompperiod equals joo_dur, meaning the
                                                    ' job ends in this period. Otherwise it gets the
                                                    ' flat g_clirelaffjobbehindsched points.
                                                    Current_Job_Period(teamsongoingjrow("toj_per"), teamsjobsqualrow("tji_per"), curjobcompperiod, selstring, periodflag)
                                                    'the job is behind schedule
                                                    If curjobcompperiod - jobrow("joo_dur") = 0 Then
                                                        'it will be completed in this period
                                                        compval(1) = "The job will finish late"
                                                        rrr = JobSizeStandards(jobrow("joo_sizeid"), 8)
                                                        clientperformance += rrr
                                                        Grade_Performance("CLI", 2, rrr, compval(2))
                                                    Else
                                                        'it will not be completed in this period
                                                        'inbehind

                                                        compval(1) = "The job is behind schedule"
                                                        clientperformance += g_clirelaffjobbehindsched 'the team is not to blame
                                                        Grade_Performance("CLI", 2, g_clirelaffjobbehindsched, compval(2))
                                                    End If
                                                Case "O"
                                                    'the job is on schedule
                                                    'inscheduleperftest1
                                                    compval(1) = "The job is on schedule"
                                                    compval(2) = "none"
                                                Case "A"
                                                    'the job is ahead of schedule
                                                    'inbet1and8
                                                    compval(1) = "The job is ahead of schedule"
                                                    clientperformance += g_clirelaffjobaheadsched 'the team is not to blame
                                                    Grade_Performance("CLI", 2, g_clirelaffjobaheadsched, compval(2))
                                            End Select
                                        End If
                                End Select

                                ' The schedule row is added for every awarded job, whether it
                                ' completed, is running or has not started, using the compval
                                ' texts set in the branch taken.
                                cjp = cjp + 1
                                templaterow = templatedt.NewRow
                                templaterow("tem_num") = teamrow("tem_num")
                                templaterow("cli_name") = jobrow("cli_name")
                                templaterow("joo_jobnum") = jobrow("joo_jobnum")
                                templaterow("ad_jrn") = cjp
                                templaterow("ad_reldesc1") = compval(1)
                                templaterow("ad_reldesc2") = compval(2)
                                templatedt.Rows.Add(templaterow)
                                ' The BIM bonus requires a BIM job and a tji_compstatus of "E" or
                                ' "O". It reuses the schedule row's ad_jrn, so both rows share one
                                ' number.
                                If jobrow("joo_bimmodelused") And (teamsjobsqualrow("tji_compstatus") = "E" Or teamsjobsqualrow("tji_compstatus") = "O") Then
                                    'the client is thankful for the bim disicplines offered
                                    compval(1) = "Client pleased with BIM legacy"
                                    rrr = g_clirelaffbimjobcomp
                                    clientperformance += rrr
                                    Grade_Performance("CLI", 2, rrr, compval(2))

                                    templaterow = templatedt.NewRow
                                    templaterow("tem_num") = teamrow("tem_num")
                                    templaterow("cli_name") = jobrow("cli_name")
                                    templaterow("joo_jobnum") = jobrow("joo_jobnum")
                                    templaterow("ad_jrn") = cjp
                                    templaterow("ad_reldesc1") = compval(1)
                                    templaterow("ad_reldesc2") = compval(2)
                                    templatedt.Rows.Add(templaterow)

                                End If
                            End If
                        End If
                    End If
                Next jobrow
                ' Only a client with at least one identified job is graded. Its score is rounded
                ' to one decimal first, so p4 and the grade both use the rounded value. Other
                ' clients get "No relationship".
                If clientchosen = True Then
                    'calculate the client's overall performance

                    clientperformance = Math.Round(clientperformance, 1)
                    p4 += clientperformance
                    'compute overall performance of the team on this client

                    Grade_Performance("CLI", 1, clientperformance, clirel)

                    ' Only clients with a relationship add their won value to the team total used
                    ' for the percentage pass.
                    totalclientsperformances += tfco
                Else
                    clirel = "No relationship"
                End If
                ' p5 is overwritten for each client and team in turn, so after the loops it holds
                ' the text of the last client processed.
                p5 = clirel

                ' The client's own country must also exist in countrys, because the first match is
                ' taken directly.
                selstring = "cou_id = '" & clientrow("cou_id") & "'"
                selcountryrows = tempds.Tables("countrys").Select(selstring)
                countryrow = selcountryrows(0)
                ' The summary row is flagged with ad_summary. It is the only row type that fills
                ' cli_name_disp and the country and count columns.
                templaterow = templatedt.NewRow
                templaterow("tem_num") = teamrow("tem_num")
                templaterow("ad_summary") = True
                templaterow("cli_name") = clientrow("cli_name")
                templaterow("cli_name_disp") = clientrow("cli_name")
                templaterow("cou_id_cli") = countryrow("cou_id")
                templaterow("cou_name_cli") = countryrow("cou_name")
                templaterow("cli_reldesc") = clirel
                ' The grade text is turned into a number from 1 for "extremely poor" up to 10 for
                ' "perfect". Any other text, including "No relationship", gives 0.
                Select Case clirel
                    Case "extremely poor"
                        dsccolumn = 1
                    Case "very poor"
                        dsccolumn = 2
                    Case "poor"
                        dsccolumn = 3
                    Case "satisfactory"
                        dsccolumn = 4
                    Case "fairly good"
                        dsccolumn = 5
                    Case "good"
                        dsccolumn = 6
                    Case "very good"
                        dsccolumn = 7
                    Case "extremely good"
                        dsccolumn = 8
                    Case "excellent"
                        dsccolumn = 9
                    Case "perfect"
                        dsccolumn = 10
                    Case Else
                        dsccolumn = 0
                End Select
                templaterow("cli_relid") = dsccolumn
                templaterow("cli_relfac") = clientperformance
                templaterow("cli_nji") = Format(jobsqualperformance(1), "##0")
                templaterow("cli_njbf") = Format(jobsqualperformance(2), "##0")
                templaterow("cli_njw") = Format(jobsqualperformance(3), "##0")
                templaterow("cli_vww_num") = tfco
                templaterow("cli_vww") = Format(tfco, "###,##0")
                If clientchosen = False Then templaterow("ad_clirelformed") = False
                ' Completion counts and markup are filled only when at least one job completed.
                ' Otherwise these columns keep their empty defaults.
                If jobsqualperformance(7) <> 0 Then
                    templaterow("cli_njc") = Format(jobsqualperformance(7), "##0")
                    templaterow("cli_njfe") = Format(jobsqualperformance(8), "##0")
                    templaterow("cli_njfot") = Format(jobsqualperformance(9), "##0")
                    templaterow("cli_njfl") = Format(jobsqualperformance(10), "##0")
                    If jobsqualperformance(12) <> 0 Then
                        ' Markup is (value - cost) / cost as a percentage. For example, a value of
                        ' 120,000 against a cost of 100,000 gives 20.0 %. The zero-cost check
                        ' above avoids a division by zero.
                        costfraction = Math.Round((jobsqualperformance(11) - jobsqualperformance(12)) / jobsqualperformance(12) * 100, 1)
                        templaterow("cli_markuppercost") = Format(costfraction, "##0.0 \%")
                    End If
                End If
                templatedt.Rows.Add(templaterow)

                j = templatedt.Rows.IndexOf(templaterow)

                ' Each summary row is followed by a second row with joo_jobnum 9998 that carries
                ' only the team, the client and the relationship-formed flag.
                templaterow = templatedt.NewRow
                templaterow("tem_num") = teamrow("tem_num")
                templaterow("cli_name") = clientrow("cli_name")
                If clientchosen = False Then templaterow("ad_clirelformed") = False
                templaterow("joo_jobnum") = 9998
                templatedt.Rows.Add(templaterow)
            Next clientrow
            ' Shares are computed only when every client was selected and the team won something.
            ' Otherwise cli_peroftot stays empty.
            If p3 = "ALL" And totalclientsperformances <> 0 Then
                'percentage of the total value of the jobs won by the team for each client summary row
                selstring = "tem_num = " & teamrow("tem_num") & " and " &
                            "ad_summary and " &
                            "cli_vww_num <> 0"
                ' Only this team's summary rows with a nonzero won value get a share. For example,
                ' 250,000 won from one client out of a team total of 1,000,000 gives 25.0 %.
                selsummaryrows = p1.Tables("clienthistory").Select(selstring)
                For Each templaterow In selsummaryrows
                    costfraction = Math.Round(templaterow("cli_vww_num") / totalclientsperformances * 100, 1)
                    templaterow("cli_peroftot") = Format(costfraction, "##0.0 \%")
                Next templaterow
            End If

        Next teamrow
    End Sub
End Module
