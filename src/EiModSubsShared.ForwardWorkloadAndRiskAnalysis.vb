' Builds two report tables for one team by reading source tables over Connection into a private
' DataSet, then adding a freshly built display table to the caller's DataSet. The forward-workload
' report scales each open job's bid and sensed cost by the share of work left, and returns the
' summed workload and margin through ByRef arguments. The risk report writes one row per risk
' decision for each job in a period window, then marker rows keyed by joor_num 96 to 99 around the
' job totals, then an overall block under job number 9999. Both show a message box and return
' early if any fill fails.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Module EiModSubsShared
    ''' <summary>
    ''' Fills the forwardworkloadandmargin table for team p2 at period p3, using one display row per
    ''' job. On return p4 holds the summed scaled bids and p5 holds the summed margins (scaled bid
    ''' minus scaled cost).
    ''' </summary>
    Public Sub Extract_Forward_Workload_And_Margin(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As Integer, ByRef p4 As Single, ByRef p5 As Single)

        Dim l_rowjoo As DataRow
        Dim l_rowdisp As DataRow
        Dim l_rowtji As DataRow
        Dim l_rowcou As DataRow
        Dim l_rowtoj As DataRow
        Dim l_array_rows() As DataRow
        Dim l_array_rows_tji() As DataRow
        Dim l_string As String
        Dim l_dt As DataTable
        Dim l_dc As DataColumn
        Dim sda01 As OleDbDataAdapter
        Dim sda02 As OleDbDataAdapter
        Dim sda03 As OleDbDataAdapter
        Dim sda04 As OleDbDataAdapter
        Dim l_ds As New DataSet
        Dim l_decisions_row As Integer
        Dim l_last_decisions_num As Integer
        Dim l_text As String
        Dim l_seqno As Integer
        Dim l_bid As Single
        Dim l_array_rows_toj() As DataRow
        Dim l_perleft As Single
        Dim l_remcost As Single

        ' Assigning Nothing to a Single gives 0, so the totals start from zero. They are reset
        ' before the fill, so a failed fill returns zeros.
        p4 = Nothing
        p5 = Nothing

        ' Tables.Add throws on a name that already exists, so any previous result is dropped
        ' before the columns are defined again.
        If Not (p1.Tables("forwardworkloadandmargin") Is Nothing) Then
            p1.Tables.Remove("forwardworkloadandmargin")
        End If
        l_dt = p1.Tables.Add("forwardworkloadandmargin")
        l_dc = l_dt.Columns.Add("joo_jobnum", GetType(System.Int32))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("cou_id", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("cou_name", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_desc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_sectdesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("cli_name", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_bimmodelused", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_type", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_typedesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_sizedesc", GetType(System.String))
        l_dc.DefaultValue = ""
        ' The numeric figures are kept as String because they hold formatted text. A default of 0
        ' is stored as "0".
        l_dc = l_dt.Columns.Add("tji_bid", GetType(System.String))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("ad_percleft", GetType(System.String))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("ad_forwardworkload", GetType(System.String))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("ad_remainingcost", GetType(System.String))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("ad_forwardmargin", GetType(System.String))
        l_dc.DefaultValue = 0

        Try

            l_string = "select * from countrys"
            sda01 = New OleDbDataAdapter(l_string, Connection)
            sda01.Fill(l_ds, "countrys")

            l_string = "Select * from jobs_on_offer"
            sda02 = New OleDbDataAdapter(l_string, Connection)
            sda02.Fill(l_ds, "jobs_on_offer")

            ' Keeps only jobs identified before the current period (tji_per up to p3 - 1) whose
            ' procurement succeeded. The rows are ordered by job number, so the display rows
            ' follow that order.
            l_string = "Select * from teams_jobs_identified where tem_num = " & p2 & " and tji_per <= " & p3 - 1 & " and tji_procsuccessful order by joo_jobnum"
            sda03 = New OleDbDataAdapter(l_string, Connection)
            sda03.Fill(l_ds, "teams_jobs_identified")

            l_string = "select * from teams_ongoing_jobs where tem_num = " & p2
            sda04 = New OleDbDataAdapter(l_string, Connection)
            sda04.Fill(l_ds, "teams_ongoing_jobs")

        Catch ex As Exception
            ' The display table has already been added, empty, at this point. The caller therefore
            ' gets an empty table and zero totals after a failed fill.
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Forward_Workload_And_Margin")
            Exit Sub
        End Try

        l_array_rows_tji = l_ds.Tables("teams_jobs_identified").Select

        For Each l_rowtji In l_array_rows_tji

            ' A nonzero tji_perfin marks the period the job finished, and jobs finished by now are
            ' skipped. For example, tji_perfin 5 with p3 = 5 is skipped, while tji_perfin 0 (not
            ' finished) is always kept.
            If l_rowtji("tji_perfin") <> 0 And l_rowtji("tji_perfin") <= p3 Then
                Continue For
            End If

            l_string = "joo_jobnum = " & l_rowtji("joo_jobnum")
            l_array_rows = l_ds.Tables("jobs_on_offer").Select(l_string)
            ' One jobs_on_offer row is expected per job number, and the first match is used. The
            ' same pattern is used for the country.
            l_rowjoo = l_array_rows(0)

            l_string = "cou_id = '" & l_rowjoo("cou_id") & "'"
            l_array_rows = l_ds.Tables("countrys").Select(l_string)
            l_rowcou = l_array_rows(0)

            l_string = "joo_jobnum = " & l_rowtji("joo_jobnum")
            l_array_rows = l_ds.Tables("jobs_on_offer").Select(l_string)

            ' Looks for this team's progress row for the job in the current period p3.
            l_string = "joo_jobnum = " & l_rowtji("joo_jobnum") & " and " & _
                        "toj_per = " & p3
            l_array_rows_toj = l_ds.Tables("teams_ongoing_jobs").Select(l_string)

            ' With no progress row the job counts as untouched, so the full bid and full sensed
            ' cost are used. Otherwise both are scaled by the percent left: 40 complete gives 60
            ' left, a bid of 250000 becomes 150000, a cost of 200000 becomes 120000, and the
            ' margin is 30000. Math.Round rounds to whole units, and ties go to even.
            If l_array_rows_toj.Count = 0 Then
                l_perleft = 100
                l_bid = l_rowtji("tji_bid")
                l_remcost = l_rowjoo("joo_sensebidcost")
            Else
                l_rowtoj = l_array_rows_toj(0)
                l_perleft = 100 - l_rowtoj("toj_actpercomp")
                l_bid = Math.Round(l_perleft / 100 * l_rowtji("tji_bid"))
                l_remcost = Math.Round(l_perleft / 100 * l_rowjoo("joo_sensebidcost"))
            End If

            ' Running totals across all kept jobs are returned through the ByRef arguments.
            p4 = p4 + l_bid
            p5 = p5 + l_bid - l_remcost

            l_rowdisp = l_dt.NewRow

            l_rowdisp("joo_jobnum") = l_rowtji("joo_jobnum")
            l_rowdisp("cou_id") = l_rowcou("cou_id")
            l_rowdisp("cou_name") = l_rowcou("cou_name")
            l_rowdisp("joo_desc") = l_rowjoo("joo_desc")
            l_rowdisp("joo_sectdesc") = l_rowjoo("joo_sectdesc")
            l_rowdisp("cli_name") = l_rowjoo("cli_name")
            ' The Boolean field is turned into a Yes/No label for display.
            l_rowdisp("joo_bimmodelused") = IIf(l_rowjoo("joo_bimmodelused"), "Yes", "No")
            l_rowdisp("joo_type") = l_rowjoo("joo_type")
            l_rowdisp("joo_typedesc") = l_rowjoo("joo_typedesc")
            l_rowdisp("joo_sizedesc") = l_rowjoo("joo_sizedesc")
            ' This column shows the original full bid, whereas ad_forwardworkload shows the bid
            ' scaled by the percent left.
            l_rowdisp("tji_bid") = Format(l_rowtji("tji_bid"), "###,##0")
            ' The escaped percent sign is literal, so the value is not multiplied by 100. For
            ' example, 60 displays as "60.00 %".
            l_rowdisp("ad_percleft") = Format(l_perleft, "##0.00 \%")
            l_rowdisp("ad_forwardworkload") = Format(l_bid, "###,##0")
            l_rowdisp("ad_remainingcost") = Format(l_remcost, "###,##0")
            l_rowdisp("ad_forwardmargin") = Format(l_bid - l_remcost, "###,##0")

            l_dt.Rows.Add(l_rowdisp)

        Next

    End Sub

    ''' <summary>
    ''' Fills the riskanalysis table for team p2. p3 is the period, p4 widens the period window when
    ''' g_compstat is 2, p5 picks "ALL_JOBS" or "SINGLE_JOB", and p6 is the job number for the
    ''' single-job case.
    ''' </summary>
    Public Sub Extract_Risk_Analysis(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As Integer, ByVal p4 As Boolean, ByVal p5 As String, ByVal p6 As Integer)

        ' Index 1 sums contingency and index 2 sums adjusted risk cost, while index 0 is not used.
        ' l_adjriskcost is per job; the overall array accumulates across every job.
        Dim l_adjriskcost(2) As Single
        Dim l_overall_risk_total_costnoconts(2) As Single
        Dim l_factor As String
        Dim l_rowtji As DataRow
        Dim l_rowtdr As DataRow
        Dim l_rowtojr As DataRow
        Dim l_rowjobr As DataRow
        Dim l_rowjoo As DataRow
        Dim l_dt As DataTable
        Dim l_dc As DataColumn
        Dim l_rowdisp As DataRow
        Dim l_rowcou As DataRow
        Dim l_array_rows() As DataRow
        Dim l_array_rows_tji() As DataRow
        Dim l_array_rows_tdr() As DataRow
        Dim l_array_rows_jobr() As DataRow
        Dim l_array_rows_toj() As DataRow
        Dim l_array_rows_toj_risks() As DataRow
        Dim l_string As String

        Dim sda01 As OleDbDataAdapter
        Dim sda02 As OleDbDataAdapter
        Dim sda03 As OleDbDataAdapter
        Dim sda04 As OleDbDataAdapter
        Dim sda05 As OleDbDataAdapter
        Dim sda06 As OleDbDataAdapter
        Dim l_ds As New DataSet
        Dim l_decisions_row As Integer
        Dim l_last_decisions_num As Integer
        Dim l_text As String
        Dim l_seqno As Integer
        Dim l_bid As Single
        Dim l_perleft As Single
        Dim l_jobfound As Boolean
        Dim l_max_ongoing_tjiper As String

        ' With Option Strict Off the value 1 is stored as the text "1". It becomes the lower bound
        ' of tji_per in the filter.
        l_factor = 1

        ' Sets the upper period bound. With p3 = 6 it is 5 when g_compstat is 2 and p4 is set, and
        ' 4 otherwise.
        If g_compstat = 2 And p4 Then
            l_max_ongoing_tjiper = p3 - 1
        Else
            l_max_ongoing_tjiper = p3 - 2
        End If

        Try

            l_string = "select * from countrys"
            sda01 = New OleDbDataAdapter(l_string, Connection)
            sda01.Fill(l_ds, "countrys")

            l_string = "Select * from jobs_on_offer"
            sda02 = New OleDbDataAdapter(l_string, Connection)
            sda02.Fill(l_ds, "jobs_on_offer")

            l_string = "select * from teams_decisions_risks where tem_num = " & p2
            sda03 = New OleDbDataAdapter(l_string, Connection)
            sda03.Fill(l_ds, "teams_decisions_risks")

            l_string = "Select * from jobs_on_offer_risks"
            sda04 = New OleDbDataAdapter(l_string, Connection)
            sda04.Fill(l_ds, "jobs_on_offer_risks")

            l_string = "select * from teams_jobs_identified where tem_num = " & p2
            sda05 = New OleDbDataAdapter(l_string, Connection)
            sda05.Fill(l_ds, "teams_jobs_identified")

            l_string = "Select * from teams_ongoing_jobs_risks where tem_num = " & p2
            sda06 = New OleDbDataAdapter(l_string, Connection)
            sda06.Fill(l_ds, "teams_ongoing_jobs_risks")

        Catch ex As Exception
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Risk_Analysis")
            Exit Sub
        End Try

        ' The old table is removed only after the fills succeed. If a fill fails, the caller keeps
        ' any previous riskanalysis table unchanged.
        If Not (p1.Tables("riskanalysis") Is Nothing) Then
            p1.Tables.Remove("riskanalysis")
        End If
        l_dt = p1.Tables.Add("riskanalysis")
        l_dc = l_dt.Columns.Add("joo_jobnum", GetType(System.Int32))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("joo_jobnum_disp", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joor_num", GetType(System.Int32))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("tji_statusdesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("cou_id", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("cou_name", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_desc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_type", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_sectshort", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_sectdesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joo_bimmodelused", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joor_desc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joor_likelihooddesc", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joor_impactcost", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("joor_jobdelay", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tdr_contingency", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("ad_riskstruck", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_per", GetType(System.Int32))
        l_dc.DefaultValue = 0
        l_dc = l_dt.Columns.Add("tojr_per_disp", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_affinvonriskcost", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_affqhseonriskcost", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_affprjmanonriskcost", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_affbimonriskcost", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_adjriskcost", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("ad_adjriskcostpercont", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_affinvonjobdelay", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("tojr_adjjobdelay", GetType(System.String))
        l_dc.DefaultValue = ""
        l_dc = l_dt.Columns.Add("ad_jobstatus_num", GetType(System.Int32))
        l_dc.DefaultValue = 0


        ' For p3 = 6 on the narrower window with ALL_JOBS, the filter reads "tji_per >= 1 and
        ' tji_per <= 4 and (tji_status = 'IN_PROGRESS' or tji_status = 'COMPLETED')". SINGLE_JOB
        ' matches on the job number instead of the status.
        l_string = "tji_per >= " & l_factor & " and " & _
                    "tji_per <= " & l_max_ongoing_tjiper & " and "

        Select Case p5
            Case "ALL_JOBS"
                l_string = l_string & "(tji_status = 'IN_PROGRESS' or  tji_status = 'COMPLETED') "
            Case "SINGLE_JOB"
                l_string = l_string & "joo_jobnum = " & p6 & " "
        End Select

        ' Sorting by job number groups each job's rows, including its marker rows, in job order.
        l_array_rows_tji = l_ds.Tables("teams_jobs_identified").Select(l_string, "joo_jobnum")

        For Each l_rowtji In l_array_rows_tji

            ' Marks the first risk row of each job, which is the only row that carries the job's
            ' descriptive columns. The job's later risk rows leave those columns blank.
            l_jobfound = True

            ' Per-job totals are zeroed for each job, while the overall totals keep growing.
            Array.Clear(l_adjriskcost, 0, l_adjriskcost.Length)

            l_string = "joo_jobnum = " & l_rowtji("joo_jobnum")
            l_array_rows = l_ds.Tables("jobs_on_offer").Select(l_string)
            l_rowjoo = l_array_rows(0)

            l_string = "cou_id = '" & l_rowjoo("cou_id") & "'"
            l_array_rows = l_ds.Tables("countrys").Select(l_string)
            l_rowcou = l_array_rows(0)

            ' ad_jobstatus_num becomes 1 for in-progress and 2 for completed. Any other status
            ' keeps the value from the previous job, or 0 for the first job.
            Select Case l_rowtji("tji_status")
                Case "IN_PROGRESS"
                    l_decisions_row = 1
                Case "COMPLETED"
                    l_decisions_row = 2
            End Select


            l_string = "joo_jobnum = " & l_rowtji("joo_jobnum")
            ' Gets this team's risk decisions for the job, ordered by risk number.
            l_array_rows_tdr = l_ds.Tables("teams_decisions_risks").Select(l_string, "joor_num")


            For Each l_rowtdr In l_array_rows_tdr

                l_string = "joo_jobnum = " & l_rowtji("joo_jobnum") & " and " & _
                            "joor_num = " & l_rowtdr("joor_num")
                ' The first matching catalogue row supplies the risk's description, likelihood,
                ' impact and delay.
                l_array_rows_jobr = l_ds.Tables("jobs_on_offer_risks").Select(l_string)
                l_rowjobr = l_array_rows_jobr(0)

                l_rowdisp = l_dt.NewRow

                l_rowdisp("joo_jobnum") = l_rowjoo("joo_jobnum")
                l_rowdisp("joor_num") = l_rowtdr("joor_num")

                If l_jobfound Then

                    l_rowdisp("joo_jobnum_disp") = l_rowjoo("joo_jobnum")
                    l_rowdisp("tji_statusdesc") = l_rowtji("tji_statusdesc")
                    l_rowdisp("joo_desc") = l_rowjoo("joo_desc")
                    l_rowdisp("cou_id") = l_rowjoo("cou_id")
                    l_rowdisp("cou_name") = l_rowcou("cou_name")
                    l_rowdisp("joo_type") = l_rowjoo("joo_type")

                    l_text = ""
                    ' l_text is cleared before the call and read back afterwards as the short
                    ' sector label.
                    Text_To_Int_Conversion(l_text, l_rowjoo("joo_sect"), 1, "JOB_SECTOR")
                    l_rowdisp("joo_sectshort") = l_text
                    l_rowdisp("joo_sectdesc") = l_rowjoo("joo_sectdesc")

                    l_text = "No"
                    If l_rowjoo("joo_bimmodelused") Then
                        l_text = "Yes"
                    End If
                    l_rowdisp("joo_bimmodelused") = l_text

                End If

                l_rowdisp("joor_desc") = l_rowjobr("joor_desc")
                l_rowdisp("joor_likelihooddesc") = l_rowjobr("joor_likelihooddesc")
                l_rowdisp("joor_impactcost") = Format(l_rowjobr("joor_impactcost"), "###,##0")
                l_rowdisp("joor_jobdelay") = Format(l_rowjobr("joor_jobdelay"), "##0.0# \%")
                l_rowdisp("tdr_contingency") = Format(l_rowtdr("tdr_contingency"), "###,##0")

                ' Contingency is added to both the job total and the overall total for every
                ' decision, whether the risk struck or not.
                l_adjriskcost(1) = l_adjriskcost(1) + l_rowtdr("tdr_contingency")
                l_overall_risk_total_costnoconts(1) = l_overall_risk_total_costnoconts(1) + l_rowtdr("tdr_contingency")

                l_rowdisp("ad_riskstruck") = "No"

                l_string = "joo_jobnum = " & l_rowtji("joo_jobnum") & " and " & _
                            "joor_num = " & l_rowtdr("joor_num")
                l_array_rows_toj_risks = l_ds.Tables("teams_ongoing_jobs_risks").Select(l_string)

                ' A risk counts as struck when the team has an ongoing-risk row for it. Only
                ' struck risks fill the adjusted columns and add to the index 2 totals.
                If Not l_array_rows_toj_risks.Count = 0 Then
                    l_rowtojr = l_array_rows_toj_risks(0)
                    l_rowdisp("ad_riskstruck") = "Yes"
                    l_rowdisp("tojr_per") = l_rowtojr("tojr_per")
                    l_rowdisp("tojr_per_disp") = Format(l_rowtojr("tojr_per"), "#0")
                    l_rowdisp("tojr_affinvonriskcost") = Format(l_rowtojr("tojr_affinvonriskcost"), "###,##0.0 \%")
                    l_rowdisp("tojr_affqhseonriskcost") = Format(l_rowtojr("tojr_affqhseonriskcost"), "###,##0.0 \%")
                    l_rowdisp("tojr_affprjmanonriskcost") = Format(l_rowtojr("tojr_affprjmanonriskcost"), "###,##0.0 \%")
                    ' The BIM effect is shown only for jobs that use a BIM model; other jobs show
                    ' "n/a".
                    If l_rowjoo("joo_bimmodelused") Then
                        l_rowdisp("tojr_affbimonriskcost") = Format(l_rowtojr("tojr_affbimonriskcost"), "###,##0.0 \%")
                    Else
                        l_rowdisp("tojr_affbimonriskcost") = "n/a"
                    End If
                    l_rowdisp("tojr_adjriskcost") = Format(l_rowtojr("tojr_adjriskcost"), "###,###,##0")

                    l_adjriskcost(2) = l_adjriskcost(2) + l_rowtojr("tojr_adjriskcost")
                    l_overall_risk_total_costnoconts(2) = l_overall_risk_total_costnoconts(2) + l_rowtojr("tojr_adjriskcost")

                    ' The adjusted cost is shown as a percentage of contingency. For example,
                    ' 15000 against 20000 gives "75 %", and zero contingency gives "n/a" instead
                    ' of dividing by zero.
                    If l_rowtdr("tdr_contingency") = 0 Then
                        l_rowdisp("ad_adjriskcostpercont") = "n/a"
                    Else
                        l_rowdisp("ad_adjriskcostpercont") = Math.Round((l_rowtojr("tojr_adjriskcost") / l_rowtdr("tdr_contingency")) * 100, 0) & " %"
                    End If

                    l_rowdisp("tojr_affinvonjobdelay") = Format(l_rowtojr("tojr_affinvonjobdelay"), "##0.0 \%")
                    l_rowdisp("tojr_adjjobdelay") = Format(l_rowtojr("tojr_adjjobdelay"), "##0.0# \%")

                End If

                l_rowdisp("ad_jobstatus_num") = l_decisions_row

                l_dt.Rows.Add(l_rowdisp)
                ' Any later risk rows for the same job skip the descriptive job columns.
                l_jobfound = False

            Next

            ' After each job's risk rows come four marker rows: joor_num 96, 98 and 99 carry only
            ' keys and status, and 97 carries the job totals. A job with no decisions still gets
            ' these rows, with zero totals.
            l_rowdisp = l_dt.NewRow

            l_rowdisp("joo_jobnum") = l_rowjoo("joo_jobnum")

            l_rowdisp("joor_num") = 96
            l_rowdisp("ad_jobstatus_num") = l_decisions_row
            l_dt.Rows.Add(l_rowdisp)

            l_rowdisp = l_dt.NewRow

            l_rowdisp("joo_jobnum") = l_rowjoo("joo_jobnum")

            l_rowdisp("joor_num") = 97
            l_rowdisp("ad_jobstatus_num") = l_decisions_row

            l_rowdisp("joor_desc") = "JOB TOTALS"

            l_rowdisp("tdr_contingency") = Format((l_adjriskcost(1)), "###,##0")
            l_rowdisp("tojr_adjriskcost") = Format((l_adjriskcost(2)), "###,##0")
            ' The job total ratio divides adjusted cost by contingency. For example, 40000 against
            ' 50000 shows "80 %", and zero contingency shows "n/a".
            If l_adjriskcost(1) = 0 Then
                l_rowdisp("ad_adjriskcostpercont") = "n/a"
            ElseIf Not l_adjriskcost(1) = 0 Then
                l_rowdisp("ad_adjriskcostpercont") = Format((l_adjriskcost(2) / l_adjriskcost(1)) * 100, "##0 \%")
            End If
            l_rowdisp("ad_jobstatus_num") = l_decisions_row

            l_dt.Rows.Add(l_rowdisp)

            l_rowdisp = l_dt.NewRow
            l_rowdisp("joo_jobnum") = l_rowjoo("joo_jobnum")
            l_rowdisp("joor_num") = 98
            l_rowdisp("ad_jobstatus_num") = l_decisions_row
            l_dt.Rows.Add(l_rowdisp)

            l_rowdisp = l_dt.NewRow
            l_rowdisp("joo_jobnum") = l_rowjoo("joo_jobnum")
            l_rowdisp("joor_num") = 99
            l_rowdisp("ad_jobstatus_num") = l_decisions_row
            l_dt.Rows.Add(l_rowdisp)

        Next

        ' The overall block uses job number 9999 and status -1, with rows 96, 97 (totals) and 98
        ' only.
        l_rowdisp = l_dt.NewRow

        l_rowdisp("joo_jobnum") = 9999
        l_rowdisp("joor_num") = 96
        l_rowdisp("ad_jobstatus_num") = -1
        l_dt.Rows.Add(l_rowdisp)

        l_rowdisp = l_dt.NewRow

        l_rowdisp("joo_jobnum") = 9999

        l_rowdisp("joor_num") = 97
        l_rowdisp("joor_desc") = "OVERALL TOTALS"

        ' These sums cover every decision of every job selected above, using the same ratio rule
        ' as the job totals.
        l_rowdisp("tdr_contingency") = Format((l_overall_risk_total_costnoconts(1)), "###,##0")
        l_rowdisp("tojr_adjriskcost") = Format((l_overall_risk_total_costnoconts(2)), "###,##0")
        If l_overall_risk_total_costnoconts(1) = 0 Then
            l_rowdisp("ad_adjriskcostpercont") = "n/a"
        ElseIf Not l_overall_risk_total_costnoconts(1) = 0 Then
            l_rowdisp("ad_adjriskcostpercont") = Format((l_overall_risk_total_costnoconts(2) / l_overall_risk_total_costnoconts(1)) * 100, "##0 \%")
        End If

        l_rowdisp("ad_jobstatus_num") = -1

        l_dt.Rows.Add(l_rowdisp)

        l_rowdisp = l_dt.NewRow
        l_rowdisp("joo_jobnum") = 9999
        l_rowdisp("joor_num") = 98
        l_rowdisp("ad_jobstatus_num") = -1
        l_dt.Rows.Add(l_rowdisp)

    End Sub

End Module
