' Builds a project manager history table inside the caller's DataSet. It also splits delimited
' text into a one-based string array and loads one four-slot entry into the global g_colour. The
' history routine reads five source tables and the managers list into a private DataSet through
' the shared Connection, then filters them in memory with DataTable.Select instead of running
' further queries. Each manager's rows are ordered by period: the earliest row carries the profile
' fields, and a row with period 9999 closes the group. The other two routines keep no state beyond
' their arguments and g_colour.
Imports System.Data.OleDb
Partial Module EiModSubsShared
  '
  ' *******************************************************************************************
  ' Extract_Project_Manager_History
  ' *******************************************************************************************
  '
  Public Sub Extract_Project_Manager_History(ByRef p1 As DataSet, p2 As Integer, p3 As Integer, p4 As Integer, ByRef p5 As Boolean)

    ' Holds every source table for this one call and is discarded when the routine ends; only the
    ' projectmanagerhistory table in p1 survives.
    Dim ds As New DataSet
    Dim cmd As String
    Dim dt As DataTable
    Dim dc As DataColumn

    Dim da_coun As OleDbDataAdapter
    Dim da_jobo As OleDbDataAdapter
    Dim da_team As OleDbDataAdapter
    Dim da_sttu As OleDbDataAdapter
    Dim da_tdi As OleDbDataAdapter

    Dim dr As DataRow
    Dim dr2 As DataRow
    Dim dr_jobo As DataRow
    Dim dr_coun As DataRow
    Dim dr_team As DataRow
    Dim dr_toj As DataRow
    Dim dr_sttu As DataRow

    Dim mat_drs() As DataRow
    Dim mat2_drs() As DataRow
    Dim mat3_drs() As DataRow
    Dim mat4_drs() As DataRow
    Dim mat5_drs() As DataRow
    Dim mat6_drs() As DataRow

    Dim new_name As String
    Dim mat_array(2) As Single

    ' p5 reports whether any manager produced at least one history row, so it is cleared before
    ' anything can fail.
    p5 = False
    dt = p1.Tables.Item("projectmanagerhistory")
    ' Dropping and re-adding the table means each call starts from an empty table with exactly the
    ' columns below, instead of appending to the rows of an earlier call.
    If Not dt Is Nothing Then
      p1.Tables.Remove("projectmanagerhistory")
    End If
    dt = p1.Tables.Add("projectmanagerhistory")
    ' Every column gets a default, so rows that set only a few fields (idle pool rows, closing
    ' rows) read 0 or empty text in the rest instead of DBNull.
    dc = dt.Columns.Add("prd_num", GetType(Integer))
    dc.DefaultValue = 0
    dc = dt.Columns.Add("prd_name", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("prd_name_disp", GetType(String))
    dc.DefaultValue = ""

    dc = dt.Columns.Add("cou_id_prd", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("cou_name_prd", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("img_id", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("prd_age", GetType(Integer))
    dc.DefaultValue = 0
    dc = dt.Columns.Add("prd_qualifications", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("prd_salary", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("prd_profile", GetType(String))
    dc.DefaultValue = ""

    dc = dt.Columns.Add("ad_per", GetType(Integer))
    dc.DefaultValue = 0
    dc = dt.Columns.Add("ad_per_disp", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_status", GetType(String))
    dc.DefaultValue = ""

    dc = dt.Columns.Add("joo_jobnum", GetType(Integer))
    dc.DefaultValue = 0
    dc = dt.Columns.Add("joo_jobnum_disp", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("cou_id_job", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("cou_name_job", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("joo_desc", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("joo_sectshort", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("joo_sectdesc", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("joo_bimmodelused", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("tsf_initprjmanexpleveldesc", GetType(String))
    dc.DefaultValue = ""

    dc = dt.Columns.Add("ad_basicperf", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_affecttime", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_bonuspaid", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_affectbonus", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_affectjobloc", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_affecttakingover", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_overallperf", GetType(String))
    dc.DefaultValue = ""
    dc = dt.Columns.Add("ad_reasonleaving", GetType(String))
    dc.DefaultValue = ""

    Try
      cmd = "select * from countrys"
      da_coun = New OleDbDataAdapter(cmd, Connection)
      da_coun.Fill(ds, "countrys")

      cmd = "Select * from jobs_on_offer"
      da_jobo = New OleDbDataAdapter(cmd, Connection)
      da_jobo.Fill(ds, "jobs_on_offer")

      ' The team tables are limited to team p2 in the query itself, so the later Selects only need
      ' to match on manager and period.
      cmd = "select * from teams_ongoing_jobs where tem_num = " & p2
      da_team = New OleDbDataAdapter(cmd, Connection)
      da_team.Fill(ds, "teams_ongoing_jobs")

      cmd = "select * from teams_status where tem_num = " & p2
      da_sttu = New OleDbDataAdapter(cmd, Connection)
      da_sttu.Fill(ds, "teams_status")

      cmd = "select * from teams_decisions_idle_project_manager_pool where tem_num = " & p2
      da_tdi = New OleDbDataAdapter(cmd, Connection)
      da_tdi.Fill(ds, "teams_decisions_idle_project_manager_pool")

      ' With p4 of 0, every manager is loaded with its country name and image. Any other value
      ' loads only the manager with that number, and an unknown number loads nothing, so the
      ' history stays empty.
      If p4 = 0 Then
        cmd = "select prd.*, " &
            "       cou.cou_name, " &
            "       cou.img_id " &
            "from project_managers_details as prd, " &
            "countrys as cou " &
            "where cou.cou_id = prd.cou_id order by prd.prd_num"
      Else
        cmd = "select prd.*, " &
            "       cou.cou_name, " &
            "       cou.img_id " &
            "from project_managers_details as prd, " &
            "countrys as cou " &
            "where prd.prd_num = " & p4 & " and cou.cou_id = prd.cou_id"
      End If

      da_coun = New OleDbDataAdapter(cmd, Connection)
      da_coun.Fill(ds, "project_managers_details")

    Catch ex As Exception
      ' A failed fill is reported and the history is left empty, with p5 still False.
      MsgBox("failed filling of datastore in EiModSubsShared/Extract_Project_Manager_History")
      Return
    End Try

    For Each dr In ds.Tables.Item("project_managers_details").Rows
      ' Idle records without the start flag are taken in period order. For one in period N, a row
      ' is written only when a start-flagged record for the same manager exists in period N+1. For
      ' example, a non-start record in period 3 plus a start record in period 4 give one Idle Pool
      ' row for period 3.
      cmd = "prd_num = " & dr("prd_num") & " and " & "not tdip_start"
      mat3_drs = ds.Tables.Item("teams_decisions_idle_project_manager_pool").Select(cmd, "tdip_per")
      For Each dr2 In mat3_drs
        cmd = "prd_num = " & dr("prd_num") & " and " &
              "tdip_per = " & dr2("tdip_per") + 1 & " and " &
              "tdip_start"
        mat4_drs = ds.Tables.Item("teams_decisions_idle_project_manager_pool").Select(cmd)
        If mat4_drs.Count <> 0 Then
          dr_team = dt.NewRow
          dr_team("prd_num") = dr("prd_num")
          dr_team("prd_name") = dr("prd_name")
          dr_team("ad_per") = dr2("tdip_per")
          dr_team("ad_per_disp") = dr2("tdip_per")
          dr_team("ad_status") = "Idle Pool"
          dt.Rows.Add(dr_team)
        End If
      Next

      cmd = "prd_num = " & dr("prd_num")
      ' Ongoing jobs of team p2 held by this manager are taken in period order, each giving one On
      ' Job row.
      mat5_drs = ds.Tables.Item("teams_ongoing_jobs").Select(cmd, "toj_per")
      For Each dr_toj In mat5_drs

        ' Each lookup below takes the first matching row, so every ongoing job needs its job
        ' offer, that offer's country and a team status row for the same period.
        cmd = "joo_jobnum = " & dr_toj("joo_jobnum")
        mat2_drs = ds.Tables.Item("jobs_on_offer").Select(cmd)
        dr_jobo = mat2_drs(0)
        cmd = "cou_id = '" & dr_jobo("cou_id") & "'"
        mat_drs = ds.Tables.Item("countrys").Select(cmd)
        dr_coun = mat_drs(0)

        cmd = "tsf_per = " & dr_toj("toj_per")
        mat6_drs = ds.Tables.Item("teams_status").Select(cmd)
        dr_sttu = mat6_drs(0)

        dr_team = dt.NewRow
        dr_team("prd_num") = dr("prd_num")
        dr_team("prd_name") = dr("prd_name")
        dr_team("ad_per") = dr_toj("toj_per")
        dr_team("ad_per_disp") = dr_toj("toj_per")
        dr_team("ad_status") = "On Job"
        dr_team("cou_id_job") = dr_coun("cou_id")
        dr_team("cou_name_job") = dr_coun("cou_name")
        dr_team("joo_jobnum") = dr_toj("joo_jobnum")
        dr_team("joo_jobnum_disp") = dr_toj("joo_jobnum")
        dr_team("joo_desc") = dr_jobo("joo_desc")
        new_name = ""
        ' new_name serves as the output buffer for the conversion and grading calls, so it is
        ' reset or overwritten before each column is filled from it.
        Text_To_Int_Conversion(new_name, dr_jobo("joo_sect"), 1, "JOB_SECTOR")
        dr_team("joo_sectshort") = new_name
        dr_team("joo_sectdesc") = dr_jobo("joo_sectdesc")
        new_name = "No"
        ' A true value in the job's model flag shows as "Yes"; anything treated as false keeps the
        ' "No" set just above.
        If dr_jobo("joo_bimmodelused") Then
          new_name = "Yes"
        End If
        dr_team("joo_bimmodelused") = new_name
        dr_team("tsf_initprjmanexpleveldesc") = dr_sttu("tsf_initprjmanexpleveldesc")

        ' The basic and adjusted weightings are graded directly in mode 1, while the four affect
        ' values below are graded in mode 2.
        Grade_Performance("PRJ", 1, dr_toj("toj_prjmanbasicweighting"), new_name)
        dr_team("ad_basicperf") = new_name

        ' The four affect calls differ only in their index, 1 to 4. Each one overwrites
        ' mat_array(0) just before that value is graded, so only slot 0 of the array is used.
        Extract_Team_Period_Affects(p2, dr_toj("joo_jobnum"), dr_toj("toj_per"), "PRJMANBASICWEIGHTING", 1, mat_array(0))
        Grade_Performance("PRJ", 2, mat_array(0), new_name)
        dr_team("ad_affecttime") = new_name
        ' The bonus is stored as text with a percent sign; for example, 5 becomes "5 %".
        dr_team("ad_bonuspaid") = dr_toj("toj_prjmanbonus") & " %"
        Extract_Team_Period_Affects(p2, dr_toj("joo_jobnum"), dr_toj("toj_per"), "PRJMANBASICWEIGHTING", 2, mat_array(0))
        Grade_Performance("PRJ", 2, mat_array(0), new_name)
        dr_team("ad_affectbonus") = new_name
        Extract_Team_Period_Affects(p2, dr_toj("joo_jobnum"), dr_toj("toj_per"), "PRJMANBASICWEIGHTING", 3, mat_array(0))
        Grade_Performance("PRJ", 2, mat_array(0), new_name)
        dr_team("ad_affectjobloc") = new_name
        Extract_Team_Period_Affects(p2, dr_toj("joo_jobnum"), dr_toj("toj_per"), "PRJMANBASICWEIGHTING", 4, mat_array(0))
        Grade_Performance("PRJ", 2, mat_array(0), new_name)
        dr_team("ad_affecttakingover") = new_name
        Grade_Performance("PRJ", 1, dr_toj("toj_prjmanadjweighting"), new_name)
        dr_team("ad_overallperf") = new_name
        new_name = ""
        ' Flag 1 or 2 names the reason for leaving; any other value leaves the column empty.
        Select Case dr_toj("toj_prjmanresflag")
          Case 1
            new_name = "Unhappy"
          Case 2
            new_name = "Poached"
        End Select
        dr_team("ad_reasonleaving") = new_name

        dt.Rows.Add(dr_team)

      Next

      ' Once all of a manager's rows exist, the one with the lowest period receives the profile
      ' columns so they show once at the top of the group. For example, a salary of 45000 is
      ' formatted as "45,000".
      cmd = "prd_num = " & dr("prd_num")
      mat_drs = dt.Select(cmd, "ad_per asc")
      If mat_drs.Count <> 0 Then
        p5 = True
        dr_team = mat_drs(0)
        dr_team("prd_name_disp") = dr("prd_name")
        dr_team("cou_id_prd") = dr("cou_id")
        dr_team("cou_name_prd") = dr("cou_name")
        dr_team("img_id") = dr("img_id")
        dr_team("prd_age") = dr("prd_age")
        dr_team("prd_qualifications") = dr("prd_qualifications")
        dr_team("prd_salary") = Format(dr("prd_salary"), "###,##0")
        dr_team("prd_profile") = dr("prd_profile")
        ' The closing row with period 9999 sorts after any real period under "ad_per asc" and
        ' carries only the manager number and name.
        dr_team = dt.NewRow
        dr_team("prd_num") = dr("prd_num")
        dr_team("prd_name") = dr("prd_name")
        dr_team("ad_per") = 9999
        dt.Rows.Add(dr_team)
      End If
    Next

    ' When g_compstat is 3, rows are walked by name and then by period, and prd_name_disp is kept
    ' only on the first row for each name. As a result, a second manager with the same name loses
    ' its displayed name.
    If g_compstat = 3 Then
      cmd = "prd_name <> ''"
      mat_drs = dt.Select(cmd, "prd_name asc, ad_per asc")
      new_name = ""
      For Each dr_team In mat_drs
        If dr_team("prd_name") <> new_name Then
          new_name = dr_team("prd_name")
        ElseIf dr_team("prd_name_disp") <> "" Then
          dr_team("prd_name_disp") = ""
        End If
      Next
    End If

    Return
  End Sub
  '
  ' *******************************************************************************************
  ' Extract_Elements
  ' *******************************************************************************************
  '
  Public Sub Extract_Elements(p1 As String, p2 As String, p3 As String, ByRef p4 As Integer, ByRef p5() As String)
    Dim i_pos As Integer
    Dim i_del As Integer
    Dim a_string As String
    'Extracts elements from p2 and resturns them in string array p5
    ' p1 = TEAM_MEMBERS is the team members member row of the join/manage team tables
    ' p1 = ALL is just the straight values
    ' p1 = EMAIL_ADDRESSES is the email addresses for the individual player sheets
    ' p2 = elements to be extracted (assumed to be delimited)
    ' p3 = delimiter type i.e. NEWLINE (see below)
    ' p4 = returns the number of elements
    ' p5 = returns the extracted elements
    Array.Clear(p5, 0, p5.Length)
    ' p5 is filled from index 1 and p4 ends as the count, so index 0 stays empty and the caller's
    ' array needs at least p4+1 slots.
    p4 = 0
    ' p2 is passed by value, so consuming it here leaves the caller's string unchanged; the loop
    ' ends once the remainder is empty.
    While (p2 <> "")
      Select Case p3
        Case "NEWLINE"
          i_pos = InStr(p2, vbCr, CompareMethod.Binary)
          ' NEWLINE searches for CR and skips two characters, taking a CR LF pair in one step.
          i_del = 2
        Case "CHRS10"
          i_pos = InStr(p2, vbLf, CompareMethod.Binary)
          i_del = 1
        Case "COMMA"
          i_pos = InStr(p2, ",", CompareMethod.Binary)
          i_del = 1
        Case "SEMICOLON"
          i_pos = InStr(p2, ";", CompareMethod.Binary)
          i_del = 1
      End Select

      Select Case p1
        Case "ALL"
          ' With no delimiter left, the whole remainder is the last element.
          If i_pos = 0 Then
            If p2 <> "" Then
              p4 = p4 + 1
              p5(p4) = Trim(p2)
            End If
            p2 = ""
          Else
            ' For example, "a, b,,c" with COMMA gives p5(1)="a", p5(2)="b", p5(3)="c" and p4=3,
            ' because pieces that are empty after trimming are dropped.
            a_string = Trim(Left(p2, i_pos - 1))
            If a_string <> "" Then
              p4 = p4 + 1
              p5(p4) = a_string
            End If
            ' Cutting past the delimiter leaves only the unread text; for example, "a,b" becomes
            ' "b", and a trailing delimiter leaves an empty string that ends the loop.
            p2 = Mid(p2, i_pos + i_del)
          End If
        Case "TEAM_MEMBERS"
          ' TEAM_MEMBERS empties the input at once, so it always returns zero elements.
          p2 = ""
        Case "EMAIL_ADDRESSES"
          If i_pos = 0 Then
            ' Only pieces containing "@" are kept; for example, "a@b;none" with SEMICOLON gives
            ' p5(1)="a@b" and p4=1.
            If InStr(p2, "@") <> 0 Then
              p4 = p4 + 1
              p5(p4) = Trim(p2)
            End If
            p2 = ""
          Else
            a_string = Trim(Left(p2, i_pos - 1))
            If InStr(a_string, "@") <> 0 Then
              p4 = p4 + 1
              p5(p4) = a_string
            End If
            p2 = Mid(p2, i_pos + i_del)
          End If
      End Select
    End While
  End Sub
  '
  ' ********************************************************************
  ' ****************** EXTRACT_GRAPHICAL_COLOURS ***********************
  ' ********************************************************************
  '
  Public Sub Extract_Graphical_Colours(p1 As Integer, p2 As Integer)
    ' p1 picks one of two five-entry sets and p2 picks the entry. Values outside 1 to 2 for p1, or
    ' 1 to 5 for p2, leave g_colour as it was.
    Select Case p1
      Case 1
        Select Case p2
          Case 1
            ' Slot 1 packs the three components that follow as slot2 + slot3*256 + slot4*65536.
            ' For example, gold below is 255 + 215*256 + 0*65536 = 55295.
            g_colour(1) = 1661625
            g_colour(2) = 185
            g_colour(3) = 90
            g_colour(4) = 25
          Case 2
            'gold
            g_colour(1) = 55295
            g_colour(2) = 255
            g_colour(3) = 215
            g_colour(4) = 0
          Case 3
            'dark green
            g_colour(1) = 26112
            g_colour(2) = 0
            g_colour(3) = 102
            g_colour(4) = 0
          Case 4
            g_colour(1) = 255
            g_colour(2) = 255
            g_colour(3) = 0
            g_colour(4) = 0
          Case 5
            'dodge blue
            g_colour(1) = 16748574
            g_colour(2) = 30
            g_colour(3) = 144
            g_colour(4) = 255
        End Select
      Case 2
        Select Case p2
          Case 1
            'purple
            g_colour(1) = 6303920
            g_colour(2) = 176
            g_colour(3) = 48
            g_colour(4) = 96
          Case 2
            'dark slate grey
            g_colour(1) = 5197615
            g_colour(2) = 47
            g_colour(3) = 79
            g_colour(4) = 79
          Case 3
            'orange
            g_colour(1) = 39423
            g_colour(2) = 255
            g_colour(3) = 153
            g_colour(4) = 0
          Case 4
            'blue
            g_colour(1) = 15773696
            g_colour(2) = 0
            g_colour(3) = 176
            g_colour(4) = 240
          Case 5
            'light green
            g_colour(1) = 52224
            g_colour(2) = 0
            g_colour(3) = 204
            g_colour(4) = 0
        End Select
    End Select
    Return

  End Sub

End Module
