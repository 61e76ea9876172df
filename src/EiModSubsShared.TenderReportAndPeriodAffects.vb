' Builds bid report rows for offered jobs and looks up stored per-period change values, reading
' through the shared OleDb Connection. Extract_Tender_Report loads whole tables into a private
' DataSet. For every job offered in the period before g_period_chosen, it merges team bids and
' rival company bids, sorts them by bidder name and writes them into a tenderreport table in the
' caller's DataSet. Extract_Team_Period_Affects is independent and returns one tpaf_change value
' through its ByRef argument. Both methods report a load failure with a message box and leave
' their outputs unfilled or zero.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Math
Imports VB = Microsoft.VisualBasic

Partial Module EiModSubsShared

    ''' <summary>
    ''' Rebuilds p1's tenderreport table. p2 is the team whose bids are marked as the known bidder
    ''' and, up to period g_ctly, the only team whose bids are listed. If any query fails, the
    ''' method returns before touching p1, so an earlier tenderreport table stays as it was.
    ''' </summary>
    Public Sub Extract_Tender_Report(ByRef p1 As DataSet, ByVal p2 As Integer)
        Dim l_ds As New DataSet
        Dim l_dt As DataTable
        Dim l_dr As DataRow
        Dim l_dc As DataColumn
        Dim l_da, l_da1, l_da2, l_da3, l_da4 As OleDbDataAdapter
        Dim l_str As String
        ' Bid buffer for one job: rows 1 to 25 hold bids (column 1 name, 2 known-bidder flag, 3
        ' bid amount, 4 won flag), and row 0 is scratch space for swaps in the sort, so a job
        ' holds at most 25 team and company bids together.
        Dim data(25, 4) As Object
        Dim ctr1, ctr2, ctr3 As Integer
        Dim l_dr1, l_dr2, l_dr3, l_dr4, l_dr5 As DataRow
        Dim bid_count As Integer
        Dim l_dra3(), l_dra4(), l_dra2(), l_dra5() As DataRow
        Dim team_won_job As Boolean

        Try
            l_str = "select * from company_details"
            l_da = New OleDbDataAdapter(l_str, Connection)
            l_da.Fill(l_ds, "company_details")

            ' Jobs are taken from the period before the chosen one, joined to their country name,
            ' and ordered by job number so the report groups come out in that order.
            l_str = "Select joo.*,        cou.cou_name from jobs_on_offer as joo, countrys as cou where joo.joo_per = " & g_period_chosen - 1 & " and cou.cou_id = joo.cou_id order by joo.joo_jobnum"
            l_da1 = New OleDbDataAdapter(l_str, Connection)
            l_da1.Fill(l_ds, "jobs_on_offer")

            l_str = "select * from jobs_on_offer_company_bids"
            l_da2 = New OleDbDataAdapter(l_str, Connection)
            l_da2.Fill(l_ds, "jobs_on_offer_company_bids")

            l_str = "Select * from teams"
            l_da3 = New OleDbDataAdapter(l_str, Connection)
            l_da3.Fill(l_ds, "teams")

            l_str = "Select * from teams_jobs_identified"
            l_da4 = New OleDbDataAdapter(l_str, Connection)
            l_da4.Fill(l_ds, "teams_jobs_identified")

        Catch ex As Exception
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Company_Performance_Summary")
            Exit Sub

        End Try
        ' Dropping and re-adding the table lets the method be called again on the same DataSet
        ' without a duplicate-table error.
        If Not p1.Tables("tenderreport") Is Nothing Then p1.Tables.Remove("tenderreport")
        l_dt = p1.Tables.Add("tenderreport")
        l_dc = l_dt.Columns.Add("joo_jobnum", GetType(Integer))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("joo_jobnum_disp", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("ad_bidnum", GetType(Integer))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("cou_id", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("cou_name", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_type", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_typedesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_bimmodelused", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_sizedesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_desc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_sectdesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("cli_name", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tem_name", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("ad_knownbidder", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("ad_bid", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("ad_jobwon", GetType(System.String))
        l_dc.DefaultValue = ""

        For Each l_dr5 In l_ds.Tables("jobs_on_offer").Rows

            team_won_job = False
            bid_count = 0
            Array.Clear(data, 0, data.Length)

            ' Up to period g_ctly only team p2's submitted bids are shown; after it, every team's
            ' submitted bid for the job is listed.
            If g_period_chosen <= g_ctly Then
                l_str = "tem_num = " & p2 & " and " & "joo_jobnum =  " & l_dr5("joo_jobnum") & " and " & "tji_procsubmitted = true"
            Else
                l_str = "joo_jobnum =  " & l_dr5("joo_jobnum") & " and " & "tji_procsubmitted = true"
            End If

            l_dra5 = l_ds.Tables("teams_jobs_identified").Select(l_str, "joo_jobnum")
            For Each l_dr4 In l_dra5
                bid_count = bid_count + 1
                l_str = "tem_num = " & l_dr4("tem_num")
                l_dra4 = l_ds.Tables("teams").Select(l_str, "tem_num")
                l_dr1 = l_dra4(0)

                data(bid_count, 1) = l_dr1("tem_name")

                data(bid_count, 2) = "No"
                ' For teams, known bidder means the bid belongs to team p2, the team the report is
                ' for.
                If l_dr4("tem_num") = p2 Then data(bid_count, 2) = "Yes"
                data(bid_count, 3) = l_dr4("tji_bid")
                If l_dr4("tji_procsuccessful") Then
                    team_won_job = True
                    data(bid_count, 4) = "Yes"
                Else
                    data(bid_count, 4) = "No"
                End If
            Next

            l_str = "joo_jobnum = " & l_dr5("joo_jobnum")
            ' Company bids follow the team bids in the buffer, so bid_count continues from the
            ' team count; the cd_num order does not survive, because the sort below reorders all
            ' rows by name.
            l_dra3 = l_ds.Tables("jobs_on_offer_company_bids").Select(l_str, "cd_num asc")
            For Each l_dr3 In l_dra3
                bid_count = bid_count + 1
                l_str = "cd_num = " & l_dr3("cd_num")
                l_dra2 = l_ds.Tables("company_details").Select(l_str)
                l_dr2 = l_dra2(0)

                data(bid_count, 1) = l_dr2("cd_name")
                data(bid_count, 2) = "No"
                If l_dr3("joob_knownbidder") Then data(bid_count, 2) = "Yes"
                data(bid_count, 3) = l_dr3("joob_bid")
                data(bid_count, 4) = "No"
                ' A rival company is only shown as the winner when no team won the job, so the
                ' team loop must run before this one to set team_won_job.
                If l_dr5("joo_compbidcompetcomp") = l_dr3("cd_num") And Not team_won_job Then data(bid_count, 4) = "Yes"
            Next

            '   end of team data collection

            Do
                ' Bubble sort by name: each pass swaps adjacent out-of-order rows through row 0
                ' and counts swaps in ctr2, repeating until a pass makes none. E.g. Cobalt, Alpha,
                ' Birch becomes Alpha, Cobalt, Birch after one pass, then Alpha, Birch, Cobalt; a
                ' third pass with no swap ends the loop. With zero or one bid the inner loop does
                ' not run.
                ctr2 = 0
                For ctr1 = 1 To bid_count - 1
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

            For ctr1 = 1 To bid_count
                l_dr = l_dt.NewRow
                l_dr("joo_jobnum") = l_dr5("joo_jobnum")
                l_dr("ad_bidnum") = ctr1
                ' Job details are written only on the first bid row so the report shows them once
                ' per job; later rows keep the empty defaults.
                If ctr1 = 1 Then
                    l_dr("joo_jobnum_disp") = l_dr5("joo_jobnum")
                    l_dr("cou_id") = l_dr5("cou_id")
                    l_dr("cou_name") = l_dr5("cou_name")
                    l_dr("joo_type") = l_dr5("joo_type")
                    l_dr("joo_typedesc") = l_dr5("joo_typedesc")
                    If l_dr5("joo_bimmodelused") Then
                        l_dr("joo_bimmodelused") = "Yes"
                    Else
                        l_dr("joo_bimmodelused") = "No"
                    End If
                    l_dr("joo_sizedesc") = l_dr5("joo_sizedesc")
                    l_dr("joo_sectdesc") = l_dr5("joo_sectdesc")
                    l_dr("cli_name") = l_dr5("cli_name")
                End If
                l_dr("tem_name") = data(ctr1, 1)
                l_dr("ad_knownbidder") = data(ctr1, 2)
                ' Bid amounts become rounded, group-separated whole numbers, e.g. 1234567.6 gives
                ' 1,234,568 under a culture that groups with commas.
                l_dr("ad_bid") = Format(data(ctr1, 3), "###,##0")
                l_dr("ad_jobwon") = data(ctr1, 4)
                l_dt.Rows.Add(l_dr)
            Next

            ' A trailing row with ad_bidnum 99 and only the job number closes each job's group,
            ' even when the job had no bids.
            l_dr = l_dt.NewRow
            l_dr("joo_jobnum") = l_dr5("joo_jobnum")
            l_dr("ad_bidnum") = 99
            l_dt.Rows.Add(l_dr)
        Next


    End Sub

    ''' <summary>
    ''' Returns through p6 the tpaf_change of the first teams_period_affects row matching team p1,
    ''' job p2, period p3, kind p4 and affector p5; p6 stays 0 when no row matches or the query
    ''' fails.
    ''' </summary>
    Public Sub Extract_Team_Period_Affects(ByVal p1 As Integer, p2 As Integer, p3 As Integer, p4 As String, ByVal p5 As Integer, ByRef p6 As Single)
        Dim l_ds As New DataSet
        Dim l_dr As DataRow
        Dim l_da As OleDbDataAdapter
        Dim l_str As String
        ' Reset first so both early exits leave 0 in p6.
        p6 = 0
        'p3 is there just in case ever a team scored more than one hit on a team, which at this point in time is not possible. but maybe in the future
        Try
            l_str = "Select * from teams_period_affects where tem_num = " & p1 & " and joo_jobnum = " & p2 & " and tpaf_per = " & p3 & " and tpaf_what = ? and tpaf_affector = " & p5

            l_da = New OleDbDataAdapter(l_str, Connection)
            ' OleDb fills ? placeholders by position, so this single parameter binds to tpaf_what;
            ' a Nothing p4 is sent as an empty string.
            l_da.SelectCommand.Parameters.AddWithValue("@tpaf_what", If(p4, ""))
            l_da.Fill(l_ds, "teams_period_affects")
        Catch ex As Exception
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Team_Period_Affects")
            Exit Sub

        End Try

        If l_ds.Tables("teams_period_affects").Rows.Count = 0 Then Exit Sub

        l_dr = l_ds.Tables("teams_period_affects").Rows(0)
        ' Only the first match is used, and the value is converted to Single implicitly under
        ' Option Strict Off.
        p6 = l_dr("tpaf_change")

    End Sub

End Module
