' Builds a "consultanthistory" table inside the caller's DataSet p1, listing each consultant's
' in-progress and completed jobs for team p2, with job and country details, a status and graded
' cost effects on each row. Country, job and the team's job tables are first loaded into a private
' DataSet. Consultants are then read (one when p4 is nonzero, otherwise all) and matched to the
' team's jobs in memory with DataTable.Select. Each row takes its status from Current_Job_Period
' measured against p3, and its grades from Extract_Team_Period_Affects passed through
' Grade_Performance. p5 returns True only when at least one job row was written, and each
' consultant with rows gets a closing row with ad_per 9999.
Partial Module EiModSubsShared
    Public Sub Extract_Consultant_History(ByRef p1 As DataSet, p2 As Integer, p3 As Integer, p4 As Integer, ByRef p5 As Boolean)

        'consultant info - for a single consultant (p4 <> 0) or all consultants (p4 = 0)
        '	 consultant details rec, countrys rec (country id), jobs_on_offer rec, team_job_identitified rec,
        'p2 = r_team_num
        'p4 = r_cod_num (if ne 0 then just this consultant)
        Dim ds3 As New DataSet
        Dim cmd_str As String

        Dim da1 As OleDb.OleDbDataAdapter
        Dim da2 As OleDb.OleDbDataAdapter
        Dim da3 As OleDb.OleDbDataAdapter
        Dim da4 As OleDb.OleDbDataAdapter
        Dim da5 As OleDb.OleDbDataAdapter

        Dim dt_consultanthistory As DataTable
        Dim dc1 As DataColumn

        Dim datarow_sort() As DataRow
        Dim dr_country As DataRow
        Dim dr_job As DataRow
        Dim dr_consultant As DataRow
        Dim dr_team_job As DataRow
        Dim dr_toj As DataRow

        Dim dr01 As DataRow

        Dim datarows_co() As DataRow
        Dim datarows_jo() As DataRow
        Dim datarows_tji() As DataRow
        Dim datarows_toj() As DataRow

        Dim xtemp2 As Single
        Dim xtemp_percomp(2) As Single
        Dim temp As String
        Dim xtemp As Integer
        Dim xtemp3 As Boolean

        Dim first_one As Boolean

        ' p5 starts False so the caller can tell whether any history was found; only the loops
        ' below set it True.
        p5 = False

        'Reset filter/sort info
        If (Not p1.Tables("consultanthistory") Is Nothing) Then p1.Tables.Remove("consultanthistory")
        ' Any earlier consultanthistory table was removed just above, so each call rebuilds it
        ' from scratch in p1. Every column has a default, so a field left unset on a row reads as
        ' 0 or an empty string rather than DBNull.
        dt_consultanthistory = p1.Tables.Add("consultanthistory")
        dc1 = dt_consultanthistory.Columns.Add("cod_num", System.Type.GetType("System.Int32"))
        dc1.DefaultValue = 0
        dc1 = dt_consultanthistory.Columns.Add("cod_name", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("cod_name_disp", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("cou_id_cod", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("cou_name_cod", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("img_id", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("cod_bimrating", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("cod_profile", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("ad_per", System.Type.GetType("System.Int32"))
        dc1.DefaultValue = 0
        dc1 = dt_consultanthistory.Columns.Add("joo_jobnum", System.Type.GetType("System.Int32"))
        dc1.DefaultValue = 0
        dc1 = dt_consultanthistory.Columns.Add("joo_jobnum_disp", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("cou_id_job", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("cou_name_job", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("joo_desc", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("joo_sectdesc", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("joo_bimmodelused", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("ad_jobstatus", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("ad_sectorexpertiseaffbldcost", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("ad_bimexpertiseaffbldcost", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("ad_joblocaffbldcost", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""
        dc1 = dt_consultanthistory.Columns.Add("ad_perchgbldcost", System.Type.GetType("System.String"))
        dc1.DefaultValue = ""

        'Get the teams_jobs_identifies for the team.
        Try

            ' These tables go into ds3, not p1, so the only table added to the caller's DataSet is
            ' consultanthistory. teams_jobs_identified and teams_ongoing_jobs are limited to team
            ' p2 here, which is why the in-memory Select filters below don't repeat the team.
            cmd_str = "select * from countrys"
            da2 = New OleDb.OleDbDataAdapter(cmd_str, Connection)
            da2.Fill(ds3, "countrys")

            cmd_str = "Select * from jobs_on_offer"
            da3 = New OleDb.OleDbDataAdapter(cmd_str, Connection)
            da3.Fill(ds3, "jobs_on_offer")

            'Pull the teams_* tables
            cmd_str = "select * from teams_jobs_identified where tem_num = " & p2
            da4 = New OleDb.OleDbDataAdapter(cmd_str, Connection)
            da4.Fill(ds3, "teams_jobs_identified")

            cmd_str = "select * from teams_ongoing_jobs where tem_num = " & p2
            da5 = New OleDb.OleDbDataAdapter(cmd_str, Connection)
            da5.Fill(ds3, "teams_ongoing_jobs")

        Catch ex As Exception
            ' If any load fails, the sub returns with p5 False and an empty consultanthistory
            ' table already in p1.
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Consultant_History")
            Exit Sub
        End Try

        ' A p4 of 0 lists every consultant, and any other value restricts the query to that
        ' cod_num. The inner join to countrys drops consultants whose cou_id has no matching
        ' country row.
        Select Case p4
            Case 0
                cmd_str = "select cod.*," &
                      "        cou.cou_name," &
        "        cou.img_id " &
                "from consultants_details as cod, countrys as cou " &
                "where cou.cou_id = cod.cou_id " &
                "order by cod.cod_num"
            Case Else
                cmd_str = "select cod.*," &
                          "        cou.cou_name," &
        "        cou.img_id " &
                          "from consultants_details as cod, countrys as cou " &
                          "where cod.cod_num = " & p4 & " and cou.cou_id = cod.cou_id " &
                          "order by cod.cod_num"
        End Select

        ' This fill is outside the Try, so a failure here goes straight back to the caller.
        da1 = New OleDb.OleDbDataAdapter(cmd_str, Connection)
        da1.Fill(ds3, "consultants_details")

        For Each dr_consultant In ds3.Tables("consultants_details").Rows
            first_one = True
            ' Only IN_PROGRESS and COMPLETED assignments count, and sorting by joo_jobnum adds
            ' each consultant's rows in job-number order. first_one resets for each consultant so
            ' the display fields are filled once per consultant.
            cmd_str = "(tji_status = 'IN_PROGRESS' or tji_status = 'COMPLETED') and cod_num = " & dr_consultant("cod_num")
            datarows_tji = ds3.Tables("teams_jobs_identified").Select(cmd_str, "joo_jobnum")
            For Each dr_team_job In datarows_tji
                p5 = True
                'Reset these tmp figs
                System.Array.Clear(xtemp_percomp, 0, xtemp_percomp.Length)
                cmd_str = "joo_jobnum = " & dr_team_job("joo_jobnum")
                datarows_jo = ds3.Tables("jobs_on_offer").Select(cmd_str)

                'Pick up the country info for the job
                dr_job = datarows_jo(0)
                cmd_str = "cou_id = '" & dr_job("cou_id") & "'"
                datarows_co = ds3.Tables("countrys").Select(cmd_str)

                dr_country = datarows_co(0)

                dr01 = dt_consultanthistory.NewRow

                dr01("cod_num") = dr_consultant("cod_num")
                dr01("cod_name") = dr_consultant("cod_name")

                dr01("cou_id_cod") = dr_consultant("cou_id")

                dr01("cou_name_cod") = dr_consultant("cou_name")

                ' ad_per holds the assignment period tji_per; the closing row's 9999 is meant to
                ' sort after these values.
                dr01("ad_per") = dr_team_job("tji_per")
                dr01("joo_jobnum") = dr_job("joo_jobnum")
                dr01("joo_jobnum_disp") = dr_job("joo_jobnum")

                dr01("cou_id_job") = dr_country("cou_id")
                dr01("cou_name_job") = dr_country("cou_name")

                dr01("joo_desc") = dr_job("joo_desc")
                dr01("joo_sectdesc") = dr_job("joo_sectdesc")
                temp = "No"
                If dr_job("joo_bimmodelused") Then temp = "Yes"
                dr01("joo_bimmodelused") = temp

                ' Name, image, BIM rating and profile are written only on the consultant's first
                ' job row. Later rows show blanks from the column defaults, so the details appear
                ' once per consultant.
                If first_one Then
                    dr01("cod_name_disp") = dr_consultant("cod_name")
                    dr01("cou_id_cod") = dr_consultant("cou_id")
                    dr01("cou_name_cod") = dr_consultant("cou_name")
                    dr01("img_id") = dr_consultant("img_id")
                    ' cmd_str is reused here as scratch text. A rating of 0 gives None, 1 gives
                    ' slight, 2 gives noticeable, and any other value gives significant; for
                    ' example, both 3 and -1 give significant.
                    Select Case dr_consultant("cod_bimrating")
                        Case 0
                            cmd_str = "None"
                        Case 1
                            cmd_str = "slight"
                        Case 2
                            cmd_str = "noticeable"
                        Case Else
                            cmd_str = "significant"
                    End Select
                    dr01("cod_bimrating") = cmd_str
                    dr01("cod_profile") = dr_consultant("cod_profile")

                    first_one = False
                End If


                ' Completed assignments are labelled directly. In-progress ones take their label
                ' from Current_Job_Period, given p3 and the assignment's tji_per, and only the
                ' text left in temp is read afterwards.
                If dr_team_job("tji_status") = "COMPLETED" Then
                    temp = "Completed"
                Else
                    Current_Job_Period(p3, dr_team_job("tji_per"), xtemp, temp, xtemp3)
                End If

                dr01("ad_jobstatus") = temp

                'Compute affect on expbldcost
                '----------------------------
                Extract_Team_Period_Affects(p2, dr_job("joo_jobnum"), dr_team_job("tji_per") + 1, "FUTAFFEXPBLDCOST", 1, xtemp2)
                Grade_Performance("CON", 1, xtemp2, temp)
                dr01("ad_sectorexpertiseaffbldcost") = temp

                ' The BIM grade applies only when the job uses a BIM model; otherwise n/a is
                ' stored.
                If dr_job("joo_bimmodelused") Then
                    Extract_Team_Period_Affects(p2, dr_job("joo_jobnum"), dr_team_job("tji_per") + 1, "FUTAFFEXPBLDCOST", 2, xtemp2)
                    Grade_Performance("CON", 1, xtemp2, temp)
                    dr01("ad_bimexpertiseaffbldcost") = temp
                Else
                    dr01("ad_bimexpertiseaffbldcost") = "n/a"
                End If

                Extract_Team_Period_Affects(p2, dr_job("joo_jobnum"), dr_team_job("tji_per") + 1, "FUTAFFEXPBLDCOST", 3, xtemp2)
                Grade_Performance("CON", 1, xtemp2, temp)
                dr01("ad_joblocaffbldcost") = temp

                'Compute % change to expbldcost as a consequence of performance
                '--------------------------------------------------------------
                cmd_str = "joo_jobnum = " & dr_team_job("joo_jobnum")
                ' Every ongoing period of this job is visited in toj_per order. For each one, the
                ' three EXPBLDCOST affects (indexes 3, 4 and 5) are treated as percentages of that
                ' period's cost.
                datarows_toj = ds3.Tables("teams_ongoing_jobs").Select(cmd_str, "toj_per")
                For Each dr_toj In datarows_toj
                    xtemp_percomp(1) += dr_toj("toj_expbldcost")
                    'country (same for all offerings)
                    Extract_Team_Period_Affects(p2, dr_toj("joo_jobnum"), dr_toj("toj_per"), "EXPBLDCOST", 3, xtemp2)
                    xtemp_percomp(2) += xtemp2 / 100 * dr_toj("toj_expbldcost")
                    'sector
                    Extract_Team_Period_Affects(p2, dr_toj("joo_jobnum"), dr_toj("toj_per"), "EXPBLDCOST", 4, xtemp2)
                    xtemp_percomp(2) += xtemp2 / 100 * dr_toj("toj_expbldcost")
                    'bim
                    Extract_Team_Period_Affects(p2, dr_toj("joo_jobnum"), dr_toj("toj_per"), "EXPBLDCOST", 5, xtemp2)
                    xtemp_percomp(2) += xtemp2 / 100 * dr_toj("toj_expbldcost")
                Next

                ' The result is the total cost change as a percentage of total cost. For example,
                ' two periods costing 1000 each, with affects 2, 1 and -1 in the first and 0, 0
                ' and 3 in the second, give 20 + 30 = 50 against 2000. That is 2.5, formatted as
                ' 2.5 %. With no ongoing periods, or a total cost of zero, the column keeps its
                ' empty default.
                If xtemp_percomp(1) <> 0 Then
                    xtemp2 = Math.Round(xtemp_percomp(2) / xtemp_percomp(1) * 100, 2)
                    dr01("ad_perchgbldcost") = Format(xtemp2, "##0.0# \%")
                End If

                dt_consultanthistory.Rows.Add(dr01)

            Next

            'Add a row indicating no further activity for the consultant
            cmd_str = "cod_num = " & dr_consultant("cod_num")
            ' A consultant has rows here only if at least one assignment was written above, since
            ' the table starts empty on each call and other consultants' rows carry other cod_num
            ' values. Only the count is used, so the sort order has no effect.
            datarow_sort = dt_consultanthistory.Select(cmd_str, "ad_per asc")
            If datarow_sort.Count() <> 0 Then
                p5 = True

                ' The closing row carries only cod_num, cod_name and ad_per 9999, a period value
                ' that sorts after the real periods when the table is ordered by ad_per. All other
                ' columns keep their defaults.
                dr01 = dt_consultanthistory.NewRow
                dr01("cod_num") = dr_consultant("cod_num")
                dr01("cod_name") = dr_consultant("cod_name")

                dr01("ad_per") = 9999
                dt_consultanthistory.Rows.Add(dr01)
            End If
        Next

    End Sub

End Module
