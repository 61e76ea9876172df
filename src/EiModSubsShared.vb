' Builds the selection tables that other code reads to decide which consultants, investments and
' project managers a team may pick in a period, plus helpers for period labels, percentage change
' and marking rival companies. Each Determine_*_Availability routine drops and recreates a named
' table in the caller's DataSet ("selcon", "selinv", "selprj") and loads source rows through OleDb
' adapters on the shared Connection. It then writes one row per source row with a status id and
' description that start as available. Later checks override that status in a fixed order, so the
' order decides which reason is shown. Unavailability ranges are split by Extract_Elements into
' the shared NeaValue and EaValues before they are read, and a failed load shows a message box and
' leaves the new table empty.
Partial Module EiModSubsShared

    ''' <summary>
    ''' The job period number is p1 - p2 - 1, returned in p3 with its label in p4; p5 is True only
    ''' for period 1. Example: p1 = 7 and p2 = 4 give p3 = 2, "2nd period" and p5 False. Zero or
    ''' negative results give "Not started".
    ''' </summary>
    Public Sub Current_Job_Period(ByVal p1 As Integer, ByVal p2 As Integer, ByRef p3 As Integer, ByRef p4 As String, ByRef p5 As Boolean)

        p3 = p1 - p2 - 1
        ' p5 is cleared first so only the first-period case can leave it True.
        p5 = False
        Select Case p3
            Case Is <= 0
                p4 = "Not started"
            Case 1
                p4 = "1st period"
                p5 = True
            Case 2
                p4 = "2nd period"
            Case 3
                p4 = "3rd period"
            Case 4
                p4 = "4th period"
            Case 5
                p4 = "5th period"
            Case 6
                p4 = "6th period"
            Case 7
                p4 = "7th period"
            Case 8
                p4 = "8th period"
            Case 9
                p4 = "9th period"
            Case 10
                p4 = "10th period"
            Case Else
                ' Above ten the suffix is always "th", so 12 yields "12th period".
                p4 = CStr(p3) & "th period"
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds "selcon" in p1 with one row per consultant and its country. Each consultant is
    ''' marked "AV" unless period p3 falls inside one of the consultant's unavailable ranges. p2 is
    ''' used only to filter the teams_jobs_identified load.
    ''' </summary>
    Public Sub Determine_Consultant_Availability(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As Integer)

        Dim da1 As OleDb.OleDbDataAdapter
        Dim da2 As OleDb.OleDbDataAdapter

        Dim ds1 As New DataSet

        Dim cm As OleDb.OleDbCommandBuilder

        Dim dr1 As DataRow

        Dim dt1 As DataTable

        Dim dc As DataColumn

        Dim drq1 As DataRow

        Dim drs1() As DataRow

        Dim sql As String

        ' The old table is removed first because Tables.Add throws on a duplicate name, so the
        ' routine can be called again on the same DataSet.
        If p1.Tables("selcon") IsNot Nothing Then

            p1.Tables.Remove("selcon")

        End If

        ' Every column gets a default, so a NewRow is complete before any field is copied into it.
        dt1 = p1.Tables.Add("selcon")

        Dim ts, te As Integer

        Dim n As Integer

        dc = dt1.Columns.Add("cod_num", GetType(System.Int32))
        dc.DefaultValue = 0

        dc = dt1.Columns.Add("cod_status_id", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cod_status_desc", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cod_name", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cou_id", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cou_name", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("img_id", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cod_bimexperience", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cod_profile", GetType(System.String))
        dc.DefaultValue = ""

        ' Both loads share one Try. If either fails, the message is shown and "selcon" stays in p1
        ' with no rows.
        Try

            ' The where clause is an inner join, so a consultant with no matching country row is
            ' left out. cod_num order becomes the output order.
            sql = "select cod.*," & _
                  "        cou.cou_name," & _
                  "        cou.img_id" & _
                  " from consultants_details as cod, countrys as cou" & _
                  " where cou.cou_id = cod.cou_id" & _
                  " order by cod.cod_num"

            da1 = New OleDb.OleDbDataAdapter(sql, Connection)

            da1.Fill(ds1, "consultants_details")

            sql = "select * from teams_jobs_identified" & _
                  " where tem_num = " & CStr(p2)

            da2 = New OleDb.OleDbDataAdapter(sql, Connection)

            da2.Fill(ds1, "teams_jobs_identified")

        Catch ex As Exception

            MsgBox("failed filling of datastore in EiModSubsShared/Determine_Consultant_Availability")

            Exit Sub

        End Try

        ' Each consultant starts as "AV" and is changed only if a range check below matches.
        For Each dr1 In ds1.Tables("consultants_details").Rows

            drq1 = dt1.NewRow

            drq1.Item("cod_num") = dr1.Item("cod_num")

            drq1.Item("cod_status_id") = "AV"

            drq1.Item("cod_status_desc") = "Available"

            drq1.Item("cod_name") = dr1("cod_name")

            drq1.Item("cou_id") = dr1.Item("cou_id")

            drq1.Item("cou_name") = dr1.Item("cou_name")

            drq1.Item("img_id") = dr1.Item("img_id")

            ' cod_bimrating is mapped to text, and sql is reused here as a scratch string. Any
            ' value other than 0, 1 or 2 (for example 5) gives "significant".
            Select Case dr1.Item("cod_bimrating")
                Case 0
                    sql = "None"
                Case 1
                    sql = "slight"
                Case 2
                    sql = "noticeable"
                Case Else
                    sql = "significant"
            End Select

            drq1.Item("cod_bimexperience") = sql

            drq1.Item("cod_profile") = dr1.Item("cod_profile")

            ' NeaValue and EaValues are shared and overwritten by every call, so they are read
            ' straight away in the loop below.
            Extract_Elements("ALL", dr1("cod_unavailable"), "COMMA", NeaValue, EaValues)

            Dim flag As Boolean = True

            For n = 1 To NeaValue

                sql = EaValues(n)

                ' Each entry is a "start-end" pair. Example: "3-5" gives sep = 2, ts = 3 and te =
                ' 5, so p3 = 4 falls inside the range.
                Dim sep As Integer = InStr(sql, "-")

                ts = Val(Microsoft.VisualBasic.Left(sql, sep - 1))

                te = Val(Microsoft.VisualBasic.Mid(sql, sep + 1))

                ' Both bounds are inclusive, and the first matching range ends the search.
                If p3 >= ts And p3 <= te Then

                    flag = False

                    Exit For

                End If

            Next

            If flag = False Then

                drq1.Item("cod_status_id") = "UAEF"

                ' The stored reason text is appended to the description.
                drq1.Item("cod_status_desc") = "Unavailable; due to " & dr1.Item("cod_unavailablereason")

            End If

            dt1.Rows.Add(drq1)

        Next

    End Sub

    ''' <summary>
    ''' Rebuilds "selinv" with every investment usable from period p3 or earlier. An investment
    ''' already listed in p4 gets "AII". Otherwise, one with a nonzero bust period that p3 has
    ''' passed gets "CT", and all others stay "AV".
    ''' </summary>
    Public Sub Determine_Investment_Availability(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As Integer, ByVal p4 As List(Of String))

        Dim da As OleDb.OleDbDataAdapter

        Dim ds As New DataSet

        Dim dr2, drq As DataRow

        Dim dt As DataTable
        Dim dc As DataColumn

        Dim sql As String

        If p1.Tables("selinv") IsNot Nothing Then

            p1.Tables.Remove("selinv")

        End If

        dt = p1.Tables.Add("selinv")

        dc = dt.Columns.Add("inv_num", GetType(System.Int32))
        dc.DefaultValue = 0

        dc = dt.Columns.Add("inv_status_id", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt.Columns.Add("inv_status_desc", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt.Columns.Add("inv_name", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt.Columns.Add("inv_desc", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt.Columns.Add("inv_profile", GetType(System.String))
        dc.DefaultValue = ""

        Try

            ' p3 is concatenated into the SQL as an integer literal.
            sql = "select * from investments" & _
                  " where inv_usefrom <= " & CStr(p3)

            da = New OleDb.OleDbDataAdapter(sql, Connection)

            da.Fill(ds, "investments")

        Catch ex As Exception

            MsgBox("failed filling of datastore in EiModSubsShared/Determine_Investment_Availability")

            Exit Sub

        End Try

        For Each dr2 In ds.Tables("investments").Rows

            drq = dt.NewRow

            drq.Item("inv_num") = dr2.Item("inv_num")

            drq.Item("inv_status_id") = "AV"

            drq.Item("inv_status_desc") = "Available"

            drq.Item("inv_name") = dr2.Item("inv_name")

            drq.Item("inv_desc") = dr2.Item("inv_desc")

            drq.Item("inv_profile") = dr2.Item("inv_profile")

            ' The inv_num value is compared as text against the strings in p4. "AII" is tested
            ' first, so an investment already held shows that status even if it has ceased
            ' trading. For CT, the test is strictly greater: with inv_bustperiod 6, p3 = 7 gives
            ' "CT" but p3 = 6 stays "AV".
            If p4.Contains(dr2("inv_num")) = True Then

                drq.Item("inv_status_id") = "AII"

                drq.Item("inv_status_desc") = "Already investing in"

            ElseIf dr2("inv_bustperiod") <> 0 And p3 > dr2("inv_bustperiod") Then

                drq.Item("inv_status_id") = "CT"

                drq.Item("inv_status_desc") = "Ceased trading"

            Else

            End If

            dt.Rows.Add(drq)

        Next

    End Sub

    ''' <summary>
    ''' Returns the change from p1 to p2 as a percentage of the size of p1, so the sign follows the
    ''' direction of change. Example: p1 = -50 and p2 = -25 give 25 / 50 * 100 = 50. A zero base
    ''' gives -100, 0 or 100 by the sign of p2.
    ''' </summary>
    Public Function Determine_Percentage_Change(ByVal p1 As Single, ByVal p2 As Single) As Single

        If p1 = 0 Then

            Select Case p2
                Case Is < 0
                    Return -100
                Case 0
                    Return 0
                Case Else
                    Return 100
            End Select

        Else
            Return (p2 - p1) / Math.Abs(p1) * 100

        End If

    End Function

    ''' <summary>
    ''' Rebuilds "selprj" with one row per project manager who has joined by period p3, judged for
    ''' team p2. p4 holds current allocations as "number#target" strings. Checks run in this order:
    ''' allocation in p4, then employer and clone rules when g_compstat is 3, then resignation
    ''' grudges and pay-off grudges. Last come unavailable ranges, applied only to managers absent
    ''' from this period's decisions. Each GoTo 1 skips the remaining checks and adds the row with
    ''' the status already set.
    ''' </summary>
    Public Sub Determine_Project_Manager_Availability(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As Integer, ByVal p4 As List(Of String))

        Dim da1, da2, da3, da4 As OleDb.OleDbDataAdapter

        Dim ds1 As New DataSet
        Dim ds2 As New DataSet

        Dim cm As OleDb.OleDbCommandBuilder

        Dim dr1, dr2, dr3, dr4, drq1 As DataRow

        Dim dt1 As DataTable

        Dim dc As DataColumn

        Dim drs1(), drs2(), drs3(), drs4() As DataRow

        Dim sql, reference, dem As String

        If p1.Tables("selprj") IsNot Nothing Then

            p1.Tables.Remove("selprj")

        End If

        dt1 = p1.Tables.Add("selprj")

        Dim ts, te As Integer

        Dim n As Integer

        Dim ok As Boolean

        dc = dt1.Columns.Add("prd_num", GetType(System.Int32))
        dc.DefaultValue = 0

        dc = dt1.Columns.Add("prd_status_id", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("prd_status_desc", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("prd_name", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cou_id", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("cou_name", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("img_id", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("prd_age", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("prd_qualifications", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("prd_salary", GetType(System.String))
        dc.DefaultValue = ""

        dc = dt1.Columns.Add("prd_profile", GetType(System.String))
        dc.DefaultValue = ""

        Try

            ' Only managers whose prd_joindate is at or before p3 are loaded. The clone lookups
            ' below search only these rows.
            sql = "select prd.*," & _
                  "        cou.cou_name," & _
                  "        cou.img_id" & _
                  " from project_managers_details as prd, countrys as cou" & _
                  " where prd_joindate <= " & CStr(p3) & _
                  " and cou.cou_id = prd.cou_id" & _
                  " order by prd.prd_num"

            da1 = New OleDb.OleDbDataAdapter(sql, Connection)

            da1.Fill(ds1, "project_managers_details")

            ' The idle pool and ongoing-job decision tables are limited to team p2 and period p3,
            ' while teams_ongoing_jobs keeps every period for the grudge checks.
            sql = "select * from teams_decisions_idle_project_manager_pool" & _
                  " where tem_num = " & CStr(p2) & _
                  " and tdip_per = " & CStr(p3) & _
                  " and tdip_start"

            da2 = New OleDb.OleDbDataAdapter(sql, Connection)

            da2.Fill(ds1, "teams_decisions_idle_project_manager_pool")

            sql = "Select * from teams_decisions_ongoing_jobs" & _
                  " where tem_num = " & CStr(p2) & _
                  " and tdo_per = " & CStr(p3)

            da3 = New OleDb.OleDbDataAdapter(sql, Connection)

            da3.Fill(ds1, "teams_decisions_ongoing_jobs")

            sql = "Select * from teams_ongoing_jobs" & _
                  " where tem_num = " & CStr(p2)

            da4 = New OleDb.OleDbDataAdapter(sql, Connection)

            da4.Fill(ds1, "teams_ongoing_jobs")


        Catch ex As Exception

            MsgBox("failed filling of datastore in EiModSubsShared/Determine_Project_Manager_Availability")

            Exit Sub

        End Try

        For Each dr1 In ds1.Tables("project_managers_details").Rows

            drq1 = dt1.NewRow

            drq1.Item("prd_num") = dr1.Item("prd_num")

            drq1.Item("prd_status_id") = "AV"

            drq1.Item("prd_status_desc") = "Available"

            drq1.Item("prd_name") = dr1("prd_name")

            drq1.Item("cou_id") = dr1.Item("cou_id")

            drq1.Item("cou_name") = dr1.Item("cou_name")

            drq1.Item("img_id") = dr1.Item("img_id")

            drq1.Item("prd_age") = dr1.Item("prd_age")

            drq1.Item("prd_qualifications") = dr1("prd_qualifications")

            ' The salary is stored as formatted text with group separators, so 45000 becomes
            ' "45,000" where the culture groups digits with commas.
            drq1.Item("prd_salary") = Format(dr1("prd_salary"), "###,##0")

            drq1.Item("prd_profile") = dr1.Item("prd_profile")


            ' The text before "#" is the manager number, compared numerically through Val.
            ' Example: "7#J12" matches manager 7 and, because the target starts with "J", gives
            ' "WCOJ" and "Already allocated to J12". Any other target means the idle pool.
            For Each reference In p4

                n = InStr(reference, "#")

                dem = Microsoft.VisualBasic.Left(reference, n - 1)

                If dr1.Item("prd_num") = Val(dem) Then

                    dem = Microsoft.VisualBasic.Mid(reference, n + 1)

                    If Microsoft.VisualBasic.Left(dem, 1) = "J" Then

                        drq1.Item("prd_status_id") = "WCOJ"

                        drq1.Item("prd_status_desc") = "Already allocated to " & dem

                    Else

                        drq1.Item("prd_status_id") = "WCIP"

                        drq1.Item("prd_status_desc") = "Already allocated to the idle project manager pool"

                    End If

                    ' An allocated manager keeps that status, and no later check can override it.
                    GoTo 1

                End If

            Next

            ' Employer and clone rules apply only when g_compstat is 3.
            If g_compstat = 3 Then

                ' The manager is employed by another team (prd_employer is nonzero and not p2). A
                ' clone is "UACLO". An original is "UACLA" if team p2 already holds a clone of it,
                ' otherwise "UAWAC".
                If dr1.Item("prd_employer") <> 0 And dr1.Item("prd_employer") <> p2 Then

                    If dr1.Item("prd_duplicate") = True Then

                        drq1.Item("prd_status_id") = "UACLO"

                        drq1.Item("prd_status_desc") = "Unavailable; clone"

                    Else

                        ' The filter runs on the in-memory table and finds team p2's duplicates
                        ' whose prd_dupfrom is this manager.
                        sql = "prd_employer = " & CStr(p2) & _
                              " and " & _
                              "prd_dupfrom = " & dr1.Item("prd_num") & _
                              " and " & _
                              "prd_duplicate"

                        drs1 = ds1.Tables("project_managers_details").Select(sql)

                        If drs1.Count = 0 Then

                            drq1.Item("prd_status_id") = "UAWAC"

                            drq1.Item("prd_status_desc") = "Unavailable; working for a rival team"

                        Else

                            drq1.Item("prd_status_id") = "UACLA"

                            drq1.Item("prd_status_desc") = "Unavailable; identical clone already available"

                        End If

                    End If

                    GoTo 1

                End If

                ' The manager is not employed elsewhere. A clone is blocked unless team p2 employs
                ' it. A non-clone is blocked only when team p2 already holds a clone of it;
                ' otherwise checks continue.
                If dr1.Item("prd_duplicate") = True And Not (dr1.Item("prd_employer") <> 0 And dr1.Item("prd_employer") = p2) Then

                    drq1.Item("prd_status_id") = "UACLO"

                    drq1.Item("prd_status_desc") = "Unavailable; clone"

                    GoTo 1

                Else

                    sql = "prd_employer = " & CStr(p2) & _
                          " and " & _
                          "prd_dupfrom = " & dr1.Item("prd_num") & _
                          " and " & _
                          "prd_duplicate"

                    drs1 = ds1.Tables("project_managers_details").Select(sql)

                    If drs1.Count <> 0 Then

                        drq1.Item("prd_status_id") = "UACLA"

                        drq1.Item("prd_status_desc") = "Unavailable; identical clone already available"

                        GoTo 1

                    End If

                End If

            End If


            sql = "prd_num = " & dr1.Item("prd_num") & " and " & _
                  "toj_prjmanresflag <> 0"

            ' Only the most recent job (highest toj_per) in which this manager resigned counts.
            ' Flag 1 blocks while the periods since that job are at most the grudge length: with a
            ' job in period 4 and a grudge of 3, p3 = 7 is blocked but p3 = 8 is not. Flag 2
            ' blocks permanently, and other nonzero flags do not block here.
            drs1 = ds1.Tables("teams_ongoing_jobs").Select(sql, "toj_per desc")

            If drs1.Count <> 0 Then

                dr3 = drs1(0)

                Select Case dr3.Item("toj_prjmanresflag")
                    Case 1


                        If p3 - dr3("toj_per") <= dr3("toj_prjmanresdisgrudgeper") Then

                            drq1.Item("prd_status_id") = "UARDSBG"

                            drq1.Item("prd_status_desc") = "Unavailable; still bears grudge after resigning due to not being happy"

                            GoTo 1

                        End If

                    Case 2

                        drq1.Item("prd_status_id") = "UARHH"

                        drq1.Item("prd_status_desc") = "Unavailable; resigned after being poached (headhunted) previously"

                        GoTo 1

                End Select

            End If

            ' Uses the same grudge arithmetic with toj_prjmanpaygrudgeper, against the latest job
            ' in which this manager was paid off.
            sql = "toj_prjmanpaidoff = " & dr1.Item("prd_num")

            drs1 = ds1.Tables("teams_ongoing_jobs").Select(sql, "toj_per desc")

            If drs1.Count <> 0 Then

                dr3 = drs1(0)

                If (p3 - dr3("toj_per")) <= dr3("toj_prjmanpaygrudgeper") Then

                    drq1.Item("prd_status_id") = "UAPSBG"

                    drq1.Item("prd_status_desc") = "Unavailable; still bears grudge from being paid off previously"

                    GoTo 1

                End If

            End If

            ' ok becomes True when the manager already appears in team p2's idle pool or
            ' ongoing-job decisions for p3. In that case the unavailable ranges are skipped and
            ' the manager stays available. GoTo 2 lands on the very next statement, the same as
            ' falling through.
            ok = False

            sql = "prd_num = " & dr1.Item("prd_num")

            drs1 = ds1.Tables("teams_decisions_idle_project_manager_pool").Select(sql)

            If drs1.Count <> 0 Then

                ok = True

            Else

                sql = "tdo_curprdnum = " & dr1.Item("prd_num")

                drs2 = ds1.Tables("teams_decisions_ongoing_jobs").Select(sql)

                If drs2.Count <> 0 Then

                    ok = True

                Else

                    GoTo 2

                End If

            End If

2:          If ok = False Then

                ' The ranges are parsed just as for consultants: inclusive "start-end" pairs, with
                ' the first match winning.
                Extract_Elements("ALL", dr1("prd_unavailable"), "COMMA", NeaValue, EaValues)

                Dim flag As Boolean = True

                For n = 1 To NeaValue

                    sql = EaValues(n)

                    Dim sep As Integer = InStr(sql, "-")

                    ts = Val(Microsoft.VisualBasic.Left(sql, sep - 1))

                    te = Val(Microsoft.VisualBasic.Mid(sql, sep + 1))

                    If p3 >= ts And p3 <= te Then

                        flag = False

                        Exit For

                    End If

                Next

                If flag = False Then

                    drq1.Item("prd_status_id") = "UAEF"

                    drq1.Item("prd_status_desc") = "Unavailable; due to " & dr1.Item("prd_unavailablereason")

                Else

                End If

            Else


            End If

1:          dt1.Rows.Add(drq1)

        Next

    End Sub

    ''' <summary>
    ''' Clears cd_selected on every company, then sets it True for each company that bid on jobs in
    ''' period p2 or earlier. The flags are written back to company_details in the database.
    ''' </summary>
    Public Sub Determine_Rival_Companies(ByVal p1 As Integer, ByVal p2 As Integer)

        Dim da1, da2 As OleDb.OleDbDataAdapter

        Dim ds As New DataSet

        Dim dr1, dr2 As DataRow

        Dim cm As OleDb.OleDbCommandBuilder

        Dim drs1(), drs2() As DataRow

        Dim sql As String

        Try

            sql = "select * from company_details"

            da1 = New OleDb.OleDbDataAdapter(sql, Connection)

            da1.Fill(ds, "company_details")

            ' The GROUP BY returns each bidding company once. Because of the join, each returned
            ' cd_num exists in company_details.
            sql = "select cd.cd_num" & _
                  " from jobs_on_offer_company_bids as joob, company_details as cd" & _
                  " where joob.joob_per <= " & CStr(p2) & _
                  " and cd.cd_num = joob.cd_num" & _
                  " group by cd.cd_num"

            da2 = New OleDb.OleDbDataAdapter(sql, Connection)

            da2.Fill(ds, "relevant_companies")

        Catch ex As Exception

            MsgBox("failed filling of datastore in EiModSubsCc/Determine_Rival_Companies")

            Exit Sub

        End Try

        drs1 = ds.Tables("company_details").Select

        For Each dr1 In drs1

            dr1.Item("cd_selected") = False

        Next

        drs1 = ds.Tables("relevant_companies").Select

        For Each dr1 In drs1

            sql = "cd_num = " & dr1.Item("cd_num")

            drs2 = ds.Tables("company_details").Select(sql)

            ' The join above guarantees a match, so the first selected row is the company itself.
            dr2 = drs2(0)

            dr2.Item("cd_selected") = True

        Next

        Try

            ' OleDbCommandBuilder derives the UPDATE command from da1's select, which needs a
            ' primary key or unique column in company_details.
            cm = New OleDb.OleDbCommandBuilder(da1)

            da1.Update(ds, "company_details")

        Catch ex As Exception

            MsgBox("failed to update database in EiModSubsCc/Determine_Rival_Companies")

        End Try

    End Sub

End Module
