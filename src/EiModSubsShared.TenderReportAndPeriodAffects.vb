Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Math
Imports VB = Microsoft.VisualBasic

Partial Module EiModSubsShared

    ''' <summary>
    ''' Builds the "tenderreport" table in p1 for jobs offered in the period before g_period_chosen,
    ''' one row per bid plus a closing row per job. p2 is the viewing team's number.
    ''' </summary>
    Public Sub Extract_Tender_Report(ByRef p1 As DataSet, ByVal p2 As Integer)
        Dim g_ds As New DataSet
        Dim g_dt As DataTable
        Dim g_dr As DataRow
        Dim g_dc As DataColumn
        Dim g_da, g_da1, g_da2, g_da3, g_da4 As OleDbDataAdapter
        Dim l_str As String
        ' Rows 1 to 25 hold one bid each, so a job may carry at most 25 bids in total; a 26th
        ' raises an index error. Row 0 is scratch space for the sort swap and column 0 is unused.
        Dim data(25, 4) As Object
        Dim ctr1, ctr2, ctr3 As Integer
        Dim l_dr1, l_dr2, l_dr3, l_dr4, l_dr5 As DataRow
        Dim las_joob_bidnum As Integer
        Dim l_dra3(), l_dra4(), l_dra2(), l_dra5() As DataRow
        Dim las_swopmade As Boolean

        Try
            l_str = "select * from company_details"
            g_da = New OleDbDataAdapter(l_str, Connection)
            g_da.Fill(g_ds, "company_details")

            ' Jobs from the previous period, with their country name, in job-number order.
            l_str = "Select joo.*,        cou.cou_name from jobs_on_offer as joo, countrys as cou where joo.joo_per = " & g_period_chosen - 1 & " and cou.cou_id = joo.cou_id order by joo.joo_jobnum"
            g_da1 = New OleDbDataAdapter(l_str, Connection)
            g_da1.Fill(g_ds, "jobs_on_offer")

            l_str = "select * from jobs_on_offer_company_bids"
            g_da2 = New OleDbDataAdapter(l_str, Connection)
            g_da2.Fill(g_ds, "jobs_on_offer_company_bids")

            l_str = "Select * from teams"
            g_da3 = New OleDbDataAdapter(l_str, Connection)
            g_da3.Fill(g_ds, "teams")

            l_str = "Select * from teams_jobs_identified"
            g_da4 = New OleDbDataAdapter(l_str, Connection)
            g_da4.Fill(g_ds, "teams_jobs_identified")

        Catch ex As Exception
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Company_Performance_Summary")
            Exit Sub

        End Try
        ' Removed first so that repeated calls rebuild the table rather than fail on a duplicate
        ' name.
        If Not p1.Tables("tenderreport") Is Nothing Then p1.Tables.Remove("tenderreport")
        g_dt = p1.Tables.Add("tenderreport")
        g_dc = g_dt.Columns.Add("joo_jobnum", GetType(Integer))
        g_dc.DefaultValue = 0
        g_dc = g_dt.Columns.Add("joo_jobnum_disp", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("ad_bidnum", GetType(Integer))
        g_dc.DefaultValue = 0
        g_dc = g_dt.Columns.Add("cou_id", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("cou_name", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("joo_type", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("joo_typedesc", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("joo_bimmodelused", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("joo_sizedesc", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("joo_desc", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("joo_sectdesc", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("cli_name", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("tem_name", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("ad_knownbidder", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("ad_bid", GetType(System.String))
        g_dc.DefaultValue = ""
        g_dc = g_dt.Columns.Add("ad_jobwon", GetType(System.String))
        g_dc.DefaultValue = ""

        For Each l_dr5 In g_ds.Tables("jobs_on_offer").Rows

            las_swopmade = False
            las_joob_bidnum = 0
            Array.Clear(data, 0, data.Length)

            ' Up to g_ctly only team p2's own bids are listed; after it, every team's submitted
            ' bid is listed.
            If g_period_chosen <= g_ctly Then
                l_str = "tem_num = " & p2 & " and " & "joo_jobnum =  " & l_dr5("joo_jobnum") & " and " & "tji_procsubmitted = true"
            Else
                l_str = "joo_jobnum =  " & l_dr5("joo_jobnum") & " and " & "tji_procsubmitted = true"
            End If

            l_dra5 = g_ds.Tables("teams_jobs_identified").Select(l_str, "joo_jobnum")
            For Each l_dr4 In l_dra5
                las_joob_bidnum = las_joob_bidnum + 1
                l_str = "tem_num = " & l_dr4("tem_num")
                l_dra4 = g_ds.Tables("teams").Select(l_str, "tem_num")
                ' Every tem_num here must have a row in teams, or the empty result raises an index
                ' error.
                l_dr1 = l_dra4(0)

                data(las_joob_bidnum, 1) = l_dr1("tem_name")

                data(las_joob_bidnum, 2) = "No"
                ' For team bids the known-bidder column instead flags the viewing team's own row.
                If l_dr4("tem_num") = p2 Then data(las_joob_bidnum, 2) = "Yes"
                data(las_joob_bidnum, 3) = l_dr4("tji_bid")
                If l_dr4("tji_procsuccessful") Then
                    las_swopmade = True
                    data(las_joob_bidnum, 4) = "Yes"
                Else
                    data(las_joob_bidnum, 4) = "No"
                End If
            Next

            l_str = "joo_jobnum = " & l_dr5("joo_jobnum")
            l_dra3 = g_ds.Tables("jobs_on_offer_company_bids").Select(l_str, "cd_num asc")
            For Each l_dr3 In l_dra3
                las_joob_bidnum = las_joob_bidnum + 1
                l_str = "cd_num = " & l_dr3("cd_num")
                l_dra2 = g_ds.Tables("company_details").Select(l_str)
                l_dr2 = l_dra2(0)

                data(las_joob_bidnum, 1) = l_dr2("cd_name")
                data(las_joob_bidnum, 2) = "No"
                If l_dr3("joob_knownbidder") Then data(las_joob_bidnum, 2) = "Yes"
                data(las_joob_bidnum, 3) = l_dr3("joob_bid")
                data(las_joob_bidnum, 4) = "No"
                ' A rival company is only shown as the winner when no team won the job, so the
                ' team loop must run before this one to set las_swopmade.
                If l_dr5("joo_compbidcompetcomp") = l_dr3("cd_num") And Not las_swopmade Then data(las_joob_bidnum, 4) = "Yes"
            Next

            '   end of team data collection

            Do
                ctr2 = 0
                For ctr1 = 1 To las_joob_bidnum - 1
                    If data(ctr1, 1) > data(ctr1 + 1, 1) Then
                        For ctr3 = 1 To 4
                            data(0, ctr3) = data(ctr1 + 1, ctr3)
                            data(ctr1 + 1, ctr3) = data(ctr1, ctr3)
                            data(ctr1, ctr3) = data(0, ctr3)
                        Next
                        ctr2 = ctr2 + 1
                    End If
                Next
            Loop While ctr2 <> 0

            For ctr1 = 1 To las_joob_bidnum
                g_dr = g_dt.NewRow
                g_dr("joo_jobnum") = l_dr5("joo_jobnum")
                g_dr("ad_bidnum") = ctr1
                ' Job details go on the first bid row only, so each job's header shows once.
                If ctr1 = 1 Then
                    g_dr("joo_jobnum_disp") = l_dr5("joo_jobnum")
                    g_dr("cou_id") = l_dr5("cou_id")
                    g_dr("cou_name") = l_dr5("cou_name")
                    g_dr("joo_type") = l_dr5("joo_type")
                    g_dr("joo_typedesc") = l_dr5("joo_typedesc")
                    If l_dr5("joo_bimmodelused") Then
                        g_dr("joo_bimmodelused") = "Yes"
                    Else
                        g_dr("joo_bimmodelused") = "No"
                    End If
                    g_dr("joo_sizedesc") = l_dr5("joo_sizedesc")
                    g_dr("joo_sectdesc") = l_dr5("joo_sectdesc")
                    g_dr("cli_name") = l_dr5("cli_name")
                End If
                g_dr("tem_name") = data(ctr1, 1)
                g_dr("ad_knownbidder") = data(ctr1, 2)
                ' For example, 1234567 shows as "1,234,567" and 0 shows as "0".
                g_dr("ad_bid") = Format(data(ctr1, 3), "###,##0")
                g_dr("ad_jobwon") = data(ctr1, 4)
                g_dt.Rows.Add(g_dr)
            Next

            g_dr = g_dt.NewRow
            g_dr("joo_jobnum") = l_dr5("joo_jobnum")
            ' 99 is above any real bid number, since bids cap at 25, so this blank closing row
            ' sorts after the job's bids.
            g_dr("ad_bidnum") = 99
            g_dt.Rows.Add(g_dr)
        Next


    End Sub

    Public Sub Extract_Team_Period_Affects(ByVal p1 As Integer, p2 As Integer, p3 As Integer, p4 As String, ByVal p5 As Integer, ByRef p6 As Single)
        Dim g_ds As New DataSet
        Dim g_dr As DataRow
        Dim g_da As OleDbDataAdapter
        Dim l_str As String
        ' Zero is the result when no matching row is found.
        p6 = 0
        'p3 is there just in case ever a team scored more than one hit on a team, which at this point in time is not possible. but maybe in the future
        Try
            l_str = "Select * from teams_period_affects where tem_num = " & p1 & " and joo_jobnum = " & p2 & " and tpaf_per = " & p3 & " and tpaf_what = ? and tpaf_affector = " & p5

            g_da = New OleDbDataAdapter(l_str, Connection)
            ' OLE DB binds "?" by position, so this single parameter fills tpaf_what whatever its
            ' name. Nothing is sent as "".
            g_da.SelectCommand.Parameters.AddWithValue("@tpaf_what", If(p4, ""))
            g_da.Fill(g_ds, "teams_period_affects")
        Catch ex As Exception
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Team_Period_Affects")
            Exit Sub

        End Try

        If g_ds.Tables("teams_period_affects").Rows.Count = 0 Then Exit Sub

        ' When several rows match, only the first one's change is returned.
        g_dr = g_ds.Tables("teams_period_affects").Rows(0)
        p6 = g_dr("tpaf_change")

    End Sub

End Module
