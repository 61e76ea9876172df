' Builds one team's performance summary for a chosen timeframe and adds it to the caller's
' "companyperformancesummary" table. The job, risk, status, overhead and affect tables are first
' copied into a private DataSet, and every later step reads only from that copy. The method then
' adds one company row, five section rows and four overhead-department rows for the team. It fills
' them in a series of passes over that copy: status periods, overhead staffing, market share,
' bids, consultant experience, ongoing jobs, completions and client bands. Each pass clears the
' shared accumulators (row_data, risk_data, ohperc), sums figures over the selected periods or
' jobs, and writes averages and percentages. Those results go to the company row, found by team,
' timeframe and zero section and overhead numbers, or to the overhead rows found by ad_ohno. The
' period range comes from g_lengthhist, p3, p4 and g_compstat, and the bid passes shift that range
' one period earlier.
Partial Module EiModSubsShared

#Region "History Analysis"

    ''' <summary>
    ''' p2 is the team number and filters every team table and keys every added row; p3 is the
    ''' current period that bounds timeframe 2; p5 is copied into tem_name. When p6 is False, p1
    ''' must already hold a "companyperformancesummary" table with this schema, because rows are
    ''' added to it directly. Later lookups take only the first row matching team, timeframe and
    ''' zero section and overhead numbers, so each team and timeframe pair should be added once per
    ''' table.
    ''' </summary>
    Public Sub Extract_Company_Performance_Summary(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As Integer, ByVal p4 As Boolean, ByVal p5 As String, ByVal p6 As Boolean, ByVal p7 As Integer)

        ' ************************************************************************************************************************************
        ' CALCULATES AND STORES COMPANY PERFORMANCE DATA AT BOTH GROUP AND DIVISION LEVEL FOR THE FOLLOWING TABLES -
        ' - COMPANY EXECUTIVE SUMMARY
        ' - COMPETITIVE BIDDING POSITION
        ' - DIVISIONAL BID STANDARDS
        '
        ' DATASET RETURNED CONTAINS
        '
        ' COMPANY LEVEL DATA STORED AT SECTION AND OH NO = 0
        ' SECTION LEVEL ROWS STORED AT SECTION = 1 TO 5 AND OH NO = 0
        ' OH DEPT LEVEL DATA STORED AT OH NO = 1 TO 4 AND SECTION = 0
        '
        ' ON ENTRY
        ' p4 = TRUE (WITH COMPSTAT 2) = INCLUDE THE CURRENT PERIOD p3 IN THE TIMEFRAME
        ' p6 = TRUE=INITIALISE DATASET. FALSE=ADD TO AN EXISTING DATASET
        ' p7 = TIMEFRAME REQUIRED. 1 = HISTORY PERIODS. 2 = PERIODS AFTER THE HISTORY UP TO THE ANALYSIS POINT.
        ' ************************************************************************************************************************************

        ' DECLARE AND LOAD LOCAL DATASET, AND KEY TABLES 
        '
        Dim local_ds As New DataSet
        Dim dt1 As DataTable
        Dim dc1 As DataColumn
        Dim strSQL As String
        ' Each adapter fills one named table of local_ds. The jobs_on_offer and
        ' jobs_on_offer_risks tables are read whole, because the bid and market passes look up
        ' jobs that any team may have seen. All the other tables are limited to team p2, so later
        ' filters inside this method never need to test tem_num again.
        Dim ad_tjo As OleDb.OleDbDataAdapter
        Dim ad_tjor As OleDb.OleDbDataAdapter
        Dim ad_tdr As OleDb.OleDbDataAdapter
        Dim ad_tji As OleDb.OleDbDataAdapter
        Dim ad_toj As OleDb.OleDbDataAdapter
        Dim ad_tojr As OleDb.OleDbDataAdapter
        Dim adrdr_ts As OleDb.OleDbDataAdapter
        Dim adrdr_tso As OleDb.OleDbDataAdapter
        Dim adrdr_tpaf As OleDb.OleDbDataAdapter
        '
        Try
            '
            ' LOAD LOCAL DATASET (OLD APPROACH OF JUST READING A DATASET IS NOT ADEQUATE WHEN A CONNECTION IS CLOSED FOR A WHILE (TIMEOUT)
            ' ....AND THEN OPENED AGAIN, AS YOU GET AN ERROR WHEN USING THE DATASET)
            '
            ' JOBS_ON_OFFER - ENTIRE TABLE NEEDS TO BE READ (BOTH OPEN AND WON/LOST JOBS)
            strSQL = "Select * from jobs_on_offer"
            ' DataAdapter.Fill opens Connection itself when it is closed and returns it to its
            ' earlier state, which is why the tables are filled here rather than read from a
            ' cached DataSet.
            ad_tjo = New OleDb.OleDbDataAdapter(strSQL, Connection)
            ad_tjo.Fill(local_ds, "jobs_on_offer")
            ' JOBS_ON_OFFER_RISKS - GET WHOLE TABLE
            strSQL = "Select * from jobs_on_offer_risks"
            ad_tjor = New OleDb.OleDbDataAdapter(strSQL, Connection)
            ad_tjor.Fill(local_ds, "jobs_on_offer_risks")

            ' TEAMS_DECISIONS_RISKS - GET ALL TEAM DATA
            strSQL = "select * from teams_decisions_risks where tem_num = " & p2
            ' p2 is an Integer and is concatenated without quotes. The same pattern is used for
            ' every team table below.
            ad_tdr = New OleDb.OleDbDataAdapter(strSQL, Connection)
            ad_tdr.Fill(local_ds, "teams_decisions_risks")

            ' TEAMS_JOBS_IDENTIFIED - GET ALL TEAM DATA
            strSQL = "select * from teams_jobs_identified where tem_num = " & p2
            ad_tji = New OleDb.OleDbDataAdapter(strSQL, Connection)
            ad_tji.Fill(local_ds, "teams_jobs_identified")

            ' TEAMS_ONGOING_JOBS - GET ALL TEAM DATA
            strSQL = "Select * from teams_ongoing_jobs where tem_num = " & p2
            ad_toj = New OleDb.OleDbDataAdapter(strSQL, Connection)
            ad_toj.Fill(local_ds, "teams_ongoing_jobs")

            ' TEAMS_ONGOING_JOBS_RISKS - GET ALL TEAM DATA
            strSQL = "Select * from teams_ongoing_jobs_risks where tem_num = " & p2
            ad_tojr = New OleDb.OleDbDataAdapter(strSQL, Connection)
            ad_tojr.Fill(local_ds, "teams_ongoing_jobs_risks")

            ' TEAMS_STATUS - GET ALL TEAM DATA
            strSQL = "Select * from teams_status where tem_num = " & p2
            adrdr_ts = New OleDb.OleDbDataAdapter(strSQL, Connection)
            adrdr_ts.Fill(local_ds, "teams_status")

            ' TEAMS_STATUS_OVERHEADS - GET ALL TEAM DATA
            strSQL = "Select * from teams_status_overheads where tem_num = " & p2
            adrdr_tso = New OleDb.OleDbDataAdapter(strSQL, Connection)
            adrdr_tso.Fill(local_ds, "teams_status_overheads")

            ' TEAMS_PERIOD_AFFECTS - GET ALL TEAM DATA
            strSQL = "Select * from teams_period_affects where tem_num = " & p2
            adrdr_tpaf = New OleDb.OleDbDataAdapter(strSQL, Connection)
            adrdr_tpaf.Fill(local_ds, "teams_period_affects")

        Catch excep As Exception
            ' Processing stops after this message, so no summary is built from partly filled
            ' tables.
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Company_Performance_Summary")
            ' Leaving here happens before the old summary table is removed and before any row is
            ' added, so p1 is left exactly as it was passed in.
            Exit Sub
        End Try

        ' DECLARE LOCAL VARIABLES
        '
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim total_no_periods As Integer
        Dim startp As String
        Dim endp As String
        Dim total_no_records As Integer
        ' intarr1 counts won jobs by joo_sizeid 1 to 3, and intarr2 counts lost jobs by
        ' loss-reason number 1 to 8. Slot 0 of each is never written to the table, and neither
        ' array is cleared again after declaration.
        Dim intarr1(3) As Integer
        Dim intarr2(8) As Integer
        Dim new_row As DataRow
        Dim row_ts As DataRow
        Dim row_tso As DataRow
        Dim row_toj As DataRow
        Dim row_jor As DataRow
        Dim row_jo As DataRow
        Dim row_ji As DataRow
        Dim row_tdr As DataRow
        Dim row_tojr As DataRow
        Dim row_tpaf As DataRow
        Dim row_arr() As DataRow
        Dim jo_row_arr() As DataRow
        Dim jor_row_arr() As DataRow
        Dim ji_row_arr() As DataRow
        Dim tdr_row_arr() As DataRow
        Dim toj_row_arr() As DataRow
        Dim tojr_row_arr() As DataRow
        Dim tpaf_row_arr() As DataRow
        Dim ts_arr As DataRow
        Dim tso_row_arr() As DataRow
        Dim factor As Single
        ' row_data is a general accumulator that is cleared at the start of each pass. The meaning
        ' of each slot changes from pass to pass, so a slot number only means something inside the
        ' pass that filled it.
        Dim row_data(25) As Single
        ' risk_data holds per-job risk totals for one won job. It is cleared for each job and then
        ' added into row_data slots 9 to 19.
        Dim risk_data(11) As Single
        Dim calc_value As Single
        ' sum_combined_cost (tsf_jobcost) and total_combined_cost (tsf_actval) start at zero and
        ' are added to only in the first status pass. Later passes therefore see whole-timeframe
        ' totals: the overhead pass uses them as a weighting denominator, and the external-affects
        ' step uses them as a cost base.
        Dim sum_combined_cost As Single
        Dim total_combined_cost As Single
        Dim ohno As Integer
        ' ohperc is indexed by overhead department 2 to 4. Column 1 is the weighted staff
        ' allocation percentage, column 2 is the net staffing affect, column 3 is the total staff
        ' cost and column 4 is the agency cost. Rows 0, 1, 5 and 6 are unused.
        Dim ohperc(6, 4) As Single
        Dim benchnumstaff As Single
        Dim number_expstaff As Single
        Dim ideal_numstaff As Single
        Dim actual_numstaff As Single
        Dim risk_cost As Single
        Dim adj_bonus_cost As Single

        ' *****************************************************************************************************
        ' INITIALISE COMPANY PERFORMANCE SUMMARY TABLE AND WORK OUT THE TIMEFRAME REQUIRED FOR THE HISTORY VARIABLES
        ' *****************************************************************************************************

        ' CREATE TABLE SCHEMA IF REQUIRED
        '
        If p6 = True Then
            '
            If Not (p1.Tables("companyperformancesummary") Is Nothing) Then p1.Tables.Remove("companyperformancesummary")
            ' Every column gets a default of 0 or "", so a row that has only its key columns set
            ' still reads as zeros. That is why percentages skipped on zero denominators below
            ' stay 0 instead of DBNull.
            dt1 = p1.Tables.Add("companyperformancesummary")
            dc1 = dt1.Columns.Add("ad_timeframe", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("tem_num", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("tem_name", Type.GetType("System.String")) : dc1.DefaultValue = ""
            dc1 = dt1.Columns.Add("ad_sect", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohno", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_sectdesc", Type.GetType("System.String")) : dc1.DefaultValue = ""
            dc1 = dt1.Columns.Add("ad_ohdesc", Type.GetType("System.String")) : dc1.DefaultValue = ""
            dc1 = dt1.Columns.Add("ad_npp", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_compvalue", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_inccompvalue", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgchgcompval", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_shrprc", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_incshrprc", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_divwasted", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_divjobcosts", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_fwdwrk", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_fwdmrg", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_capbseutilised", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgcapbse", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgamtinvested", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgretoninvest", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_invretjobcst", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_invredinjobcstbld", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_invredinjobcstrsk", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgturnover", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgamtjobprofit", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_jobprofit", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgamtgp", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgovhcost", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgamtop", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgamtdivpaid", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkval", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqval", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqshare", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqshareind", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqsharebc", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqsharetra", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqshareene", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqsharews", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqshareuk", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqshareovr", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqshareljobs", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqsharemjobs", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_mrkpreqsharesjobs", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohtotalcost", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ilpcosttotovh", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ipmpcosttotovh", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_bidcosttotovh", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohreqstaffalloc", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohreqstaffallocho", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohreqstaffallocqhse", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohreqstaffallocmea", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohnetstaffingaffect", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_ohagencost", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njo", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njbf", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njl", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njw", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgnumjobswon", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgamtworkwon", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgmrginworkwon", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njwbo", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njwdb", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njwl", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njwm", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njws", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskcontinbid", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskmeacont", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskcost", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_adjriskcost", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskcostofcont", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_adjriskcostofcont", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskredduetomitigation", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskhighhit", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskmediumhit", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_risklowhit", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskcostfactorinv", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskcostfactorqhse", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskcostfactorpm", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_riskcostfactorbim", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblossnumjobs", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblossworkload", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblossconexp", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblossconbim", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblossclientreltb", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblossclientrelcr", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblosslowbid", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_joblosshighbid", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgconexpweight", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgconbimweight", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numongoingrecs", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgpmbasicweighting", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgpmperwcadj", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgpmbonadj", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgpmdsthoadj", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgpmtakingoveradj", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgpmadjweighting", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numpmresduetodisaff", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numpmresduetohh", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_pmnetbonusgain", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_actlab", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_labusedwassub", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_labusedwasown", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_incjobcostsubprem", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_incjobcostnewrecruit", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_incjobcostownlabpayoff", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_inefflab", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_incjobcostinefflab", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_conredinbldcst", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_chgjobcstwe", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njfearly", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njfontime", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_njflate", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_avgcompratio", Type.GetType("System.Single")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsepoor", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsvpoor", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelspoor", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelssat", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsfgood", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsgood", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsvgood", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsegood", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsexc", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            dc1 = dt1.Columns.Add("ad_numclientrelsperf", Type.GetType("System.Int32")) : dc1.DefaultValue = 0
            '
        Else
            '
            dt1 = p1.Tables("companyperformancesummary")
            '
        End If

        ' INITIALISE TABLE ROW AND ADD TO TABLE
        '
        new_row = dt1.NewRow
        ' ad_sect and ad_ohno stay at their default of 0, and this makes the row the company-level
        ' row that every later Select with "ad_sect = 0 and ad_ohno = 0" finds.
        new_row.Item("tem_num") = p2
        new_row.Item("tem_name") = p5
        new_row.Item("ad_timeframe") = p7
        dt1.Rows.Add(new_row)

        ' *****************************************************************************************
        ' INITIALISE SECTIONAL BASED TABLE ROWS SO THAT THEY ALWAYS APPEAR IN THE DATASET 
        '******************************************************************************************

        ' SECTIONAL SUMMARIES
        For i = 1 To 5
            ' Section rows 1 to 5 are added with only their keys and the description from
            ' SectorStandards(i, 1), so they exist for every team even when no figures are written
            ' to them.
            new_row = dt1.NewRow
            new_row.Item("tem_num") = p2
            new_row.Item("tem_name") = p5
            new_row.Item("ad_timeframe") = p7
            new_row.Item("ad_sect") = i
            new_row.Item("ad_sectdesc") = SectorStandards(i, 1)
            dt1.Rows.Add(new_row)
        Next

        ' OVERHEAD DEPT SUMMARIES
        For i = 1 To 4
            ' Overhead rows carry ad_ohno 1 to 4 and ad_sect 0, so the department loop can find
            ' them with "ad_sect = 0 and ad_ohno = n". Only departments 2 to 4 are filled below,
            ' and row 1 keeps its defaults.
            new_row = dt1.NewRow
            new_row.Item("tem_num") = p2
            new_row.Item("tem_name") = p5
            new_row.Item("ad_timeframe") = p7
            new_row.Item("ad_ohno") = i
            new_row.Item("ad_ohdesc") = OverheadDepartments(i, 1)
            dt1.Rows.Add(new_row)
        Next

        ' **************************************************************************************************
        ' WORK OUT THE TIMEFRAME REQUIRED FOR THE HISTORY VARIABLES
        ' USE HISTORICAL DATA AND TEAMS_STATUS TABLE
        ' **************************************************************************************************

        Select Case p7
            ' startp and endp are Strings. They are concatenated into the filter text, and
            ' arithmetic such as endp - startp + 1 converts them back to numbers. For example,
            ' with g_lengthhist = 4, timeframe 1 covers periods 1 to 4. With p3 = 9, timeframe 2
            ' covers 5 to 9 when p4 is True and g_compstat = 2, and 5 to 8 otherwise.
            Case 1

                ' HISTORY PERIODS
                startp = 1
                endp = g_lengthhist

            Case 2

                ' PERIODS AFTER THE HISTORY UP TO THE ANALYSIS POINT
                startp = g_lengthhist + 1
                If g_compstat = 2 And p4 = True Then
                    endp = p3
                Else
                    endp = p3 - 1
                End If

        End Select

        ' READ THROUGH THIS ANALYSIS POINT'S FIGURES AS THEY WILL BE REQUIRED TO CALCULATE CHANGE FIGURES (I.E. NOT ONLY HISTORY FIGURES)
        ' POSITION THE RECORD OF INTEREST WHICH HOLDS THE STORED COMPANY VALUE
        ' RESORT TO DESC ORDER TO POSITION AND THEN REPOSITION TO THE EDITED TIMEFRAME (bug fix 24/09/07)
        strSQL = "tsf_per >= " & startp & " and tsf_per <= " & endp
        ' The rows are sorted in descending period order so that element 0 is the latest period in
        ' the range, which holds the running totals copied below.
        tso_row_arr = local_ds.Tables("teams_status").Select(strSQL, "tsf_per desc")

        ' For example, the range 5 to 8 gives 4 periods. When p3 - 1 equals g_lengthhist and the
        ' current period is excluded, the range is 5 to 4, which gives 0, and the snapshot block
        ' is skipped.
        total_no_periods = endp - startp + 1

        If total_no_periods <> 0 Then

            ' READ LATEST PERIOD AS IT CONTAINS IMPORTANT TOTALS
            ts_arr = tso_row_arr(0)

            ' FIND COMPANY PERFORMANCE SUMMARY ROW, SO AS TO LOAD IT
            ' 
            strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
            row_arr = p1.Tables("companyperformancesummary").Select(strSQL)

            row_tso = row_arr(0)
            ' ad_npp records the length of the period range, not the number of status rows
            ' actually found.
            row_tso.Item("ad_npp") = total_no_periods

            ' RECORD THE STORED COMPANY VALUE
            row_tso.Item("ad_compvalue") = ts_arr("tsf_compvalue")
            ' Company value, share price, forward work and forward margin are taken from the
            ' latest period as they stand, not summed over the range.
            row_tso.Item("ad_shrprc") = ts_arr("tsf_shrprc")
            row_tso.Item("ad_fwdwrk") = ts_arr("tsf_fwdwrk")
            row_tso.Item("ad_fwdmrg") = ts_arr("tsf_fwdmrg")

            ' RECORD INCREASE IN CHANGE IN COMP VALUE 
            If p7 = 2 Then
                ' ...THROUGHOUT TIMEFRAME AND AS A %
                factor = ts_arr("tsf_compvalue") - g_histcompvalue
                ' The change is measured against the stored history value g_histcompvalue. For
                ' example, 1200 against 1000 gives factor 200 and a 20% increase. The same factor
                ' over 4 periods gives ad_avgchgcompval = 50. The percentage is left at 0 when the
                ' history value is 0.
                If g_histcompvalue <> 0 Then
                    calc_value = factor / g_histcompvalue * 100
                    row_tso.Item("ad_inccompvalue") = Math.Round(calc_value, 0)
                End If
                ' ...PER YR
                row_tso.Item("ad_avgchgcompval") = Math.Round((factor / total_no_periods), 0)
                ' ...SHARE PRICE CHANGE AS A % OF HISTORIC SHARE PRICE
                If g_histshrprc <> 0 Then
                    ' For example, a share price of 2.50 against a history price of 2.00 gives 25.
                    calc_value = (ts_arr.Item("tsf_shrprc") - g_histshrprc) / g_histshrprc * 100
                    row_tso.Item("ad_incshrprc") = Math.Round(calc_value, 0)
                End If
            End If

        End If

        ' READ THROUGH ALL THE RELEVANT RECORDS AND ACCUMULATE TOTAL VALUES (STORE AS SINGLES FOR LATER CALCULATIONS)
        '
        Array.Clear(row_data, 0, row_data.Length)
        ' total_no_records counts the status rows actually found and is the divisor for the
        ' averages below. This can differ from total_no_periods when periods are missing.
        total_no_records = 0

        ' SEQUENTIAL READ (ALL DATA POINTS WITHIN SELECTED FRAME)
        strSQL = "tsf_per >= " & startp & " and tsf_per <= " & endp
        row_arr = local_ds.Tables("teams_status").Select(strSQL, "tsf_per asc")

        For Each row_ts In row_arr

            ' NO OF RECORDS FOUND
            total_no_records = total_no_records + 1

            ' STAFF
            row_data(1) += row_ts.Item("tsf_capbseutilised")
            ' For these period figures, slot 1 holds the capacity base utilised, slot 2 the
            ' capacity base value, slot 3 the net investment and slot 4 the investment return,
            ' each summed over every period in the range.
            row_data(2) += row_ts.Item("tsf_capbseval")
            ' Net investment for each period is the initial value plus increases less reductions.
            ' For example, 1000 + 200 - 50 adds 1150 to slot 3.
            row_data(3) = row_data(3) + row_ts.Item("tsf_initinvestval") + row_ts.Item("tsf_investincfd") - row_ts.Item("tsf_investredfd")
            row_data(4) += row_ts.Item("tsf_investret")

            ' CASH POSITION
            If row_ts.Item("tsf_cashaccbal") < 0 Then
                ' take abs value of negative cash position
                row_data(5) += (Math.Abs(row_ts.Item("tsf_cashaccbal")))
            Else
                ' take value of positive cash position
                row_data(6) += row_ts.Item("tsf_cashaccbal")
            End If
            row_data(6) = row_data(6) + row_ts.Item("tsf_capbseval") + row_ts.Item("tsf_investval")

            ' LIQUID ASSETS
            row_data(7) += row_ts.Item("tsf_divpaid")
            row_data(8) += row_ts.Item("tsf_divwasted")

            ' PRODUCTION
            total_combined_cost += row_ts.Item("tsf_actval")
            ' Job cost totals feed every percentage of job costs below. Activity value totals are
            ' the weighting base of the overhead pass.
            sum_combined_cost += row_ts.Item("tsf_jobcost")

            ' In the production figures, slot 10 holds gross profit, slot 11 overhead cost, slot
            ' 12 operating profit, slots 13 to 15 the three overhead cost components, and slots 16
            ' and 17 the build and risk cost reductions.
            row_data(10) += row_ts.Item("tsf_gp")
            row_data(11) += row_ts.Item("tsf_overheadcost")
            row_data(12) += row_ts.Item("tsf_opnit")
            row_data(13) += row_ts.Item("tsf_ilpcost")
            row_data(14) += row_ts.Item("tsf_ipmpcost")
            row_data(15) += row_ts.Item("tsf_proccost")
            row_data(16) += row_ts.Item("tsf_redinbuildcost")
            row_data(17) += row_ts.Item("tsf_redinriskcost")
            ' Job profit for each period is the MEA value plus the early-completion bonus less the
            ' job cost. For example, 1000 + 50 - 900 adds 150.
            row_data(18) = row_data(18) + row_ts.Item("tsf_meaval") + row_ts.Item("tsf_bonusearlycomplete") - row_ts.Item("tsf_jobcost")
            ' Slot 19 sums MEA value, which later becomes ad_avgturnover.
            row_data(19) += row_ts.Item("tsf_meaval")

        Next

        ' FIND COMPANY-LEVEL PERFORMANCE SUMMARY TABLE ROW TO LOAD VARIABLES
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        ' The company row is looked up again here rather than kept in a variable, because row_tso
        ' is reused for other rows later on.
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)

        row_tso = row_arr(0)

        If total_no_records <> 0 Then

            ' STAFF CAPACITY BASE
            If p7 = 1 Then
                ' *FXn Y5 for the history timeframe, must take up to one yr prior as no figures recorded for this period
                calc_value = row_data(1) / (total_no_records - 1)
            Else
                calc_value = row_data(1) / total_no_records
            End If
            row_tso.Item("ad_capbseutilised") = Math.Round(calc_value, 0)
            calc_value = row_data(2) / total_no_records
            ' The average capacity base value always divides by the full record count.
            row_tso.Item("ad_avgcapbse") = Math.Round(calc_value, 0)

        End If

        If total_no_records <> 0 Then

            ' INVESTMENT
            calc_value = row_data(3) / total_no_records
            ' This is the average net investment for each period. Its sum in slot 3 is also the
            ' denominator for the return on investment.
            row_tso.Item("ad_avgamtinvested") = Math.Round(calc_value, 0)

        End If

        If row_data(3) <> 0 Then
            ' RETURN ON INVESTMENT
            calc_value = row_data(4) / row_data(3) * 100
            ' For example, a return of 50 on 1000 invested gives 5.0, rounded to one decimal
            ' place.
            row_tso.Item("ad_avgretoninvest") = Math.Round(calc_value, 1)
        End If

        If sum_combined_cost <> 0 Then
            ' RETURN ON INVESTMENT AS A PROPORTION OF TOTAL JOB COSTS
            calc_value = row_data(4) / sum_combined_cost * 100
            ' This is the same return expressed against total job costs, to two decimal places.
            ' For example, 50 / 20000 gives 0.25.
            row_tso.Item("ad_invretjobcst") = Math.Round(calc_value, 2)
        End If

        ' ADMIN OVERHEADS
        row_tso.Item("ad_ohtotalcost") = row_data(11)

        ' LIQUID ASSETS
        If row_data(7) <> 0 Then
            ' % OF DIVIDENDS PAID THAT ARE WASTEFULLY SPENT
            calc_value = row_data(8) / row_data(7) * 100
            ' This is the share of dividends paid that was wasted. For example, 30 wasted of 200
            ' paid gives 15.
            row_tso.Item("ad_divwasted") = Math.Round(calc_value, 0)
        End If
        If sum_combined_cost <> 0 Then
            ' % OF JOB COSTS PAID IN DIVIDENDS
            calc_value = row_data(7) / sum_combined_cost * 100
            ' For example, dividends of 200 against job costs of 20000 give 1.0.
            row_tso.Item("ad_divjobcosts") = Math.Round(calc_value, 1)
        End If

        ' PRODUCTION
        If total_no_records <> 0 Then

            ' The history timeframe halves the total job profit whatever the record count. For
            ' example, 800 becomes 400. Timeframe 2 divides by the records found, so 800 over 4
            ' records gives 200.
            Select Case p7

                Case 1

                    ' *FXn Y5 for the history timeframe, take total job profit / 2 for average
                    calc_value = Math.Round(row_data(18) / 2, 0)

                Case 2

                    calc_value = Math.Round(row_data(18) / total_no_records, 0)

            End Select

            ' AVG PERIOD
            row_tso.Item("ad_avgamtjobprofit") = calc_value

        End If

        If sum_combined_cost <> 0 Then

            ' AS A PERCENTAGE OF JOB COSTS
            calc_value = Math.Round(row_data(18) / sum_combined_cost * 100, 1)
            ' This is the summed period job profit as a percentage of job costs, to one decimal
            ' place.
            row_tso.Item("ad_jobprofit") = calc_value

        End If

        If total_no_records <> 0 Then

            ' AVG PERIOD
            calc_value = Math.Round(row_data(10) / total_no_records, 0)
            ' These are the period averages of gross profit, overhead cost, operating profit and
            ' dividends paid, each rounded to a whole number.
            row_tso.Item("ad_avgamtgp") = calc_value
            calc_value = Math.Round(row_data(11) / total_no_records, 0)
            row_tso.Item("ad_avgovhcost") = calc_value
            calc_value = Math.Round(row_data(12) / total_no_records, 0)
            row_tso.Item("ad_avgamtop") = calc_value
            calc_value = Math.Round(row_data(7) / total_no_records, 0)
            row_tso.Item("ad_avgamtdivpaid") = calc_value

        End If

        ' Each overhead component is shown as a whole-number share of the total overhead cost. For
        ' example, 25 of 200 gives 13, rounded to even from 12.5.
        If row_data(11) <> 0 Then
            ' % TOTAL OVERHEAD COSTS
            calc_value = row_data(13) / row_data(11) * 100
            row_tso.Item("ad_ilpcosttotovh") = Math.Round(calc_value, 0)
            calc_value = row_data(14) / row_data(11) * 100
            row_tso.Item("ad_ipmpcosttotovh") = Math.Round(calc_value, 0)
            calc_value = row_data(15) / row_data(11) * 100
            row_tso.Item("ad_bidcosttotovh") = Math.Round(calc_value, 0)
        End If

        ' The reduction is measured against job cost before the reduction was taken off. For
        ' example, a cost of 900 and a reduction of 100 give 100 / 1000 = 10.00. The risk-cost
        ' reduction below uses the same rule.
        factor = sum_combined_cost + row_data(16)
        If factor <> 0 Then
            ' REDUCTION IN BUILD COST FROM INVESTMENT
            calc_value = row_data(16) / factor * 100
            row_tso.Item("ad_invredinjobcstbld") = Math.Round(calc_value, 2)
        End If
        factor = sum_combined_cost + row_data(17)
        If factor <> 0 Then
            ' REDUCTION IN RISK COST FROM INVESTMENT
            calc_value = row_data(17) / factor * 100
            row_tso.Item("ad_invredinjobcstrsk") = Math.Round(calc_value, 2)
        End If

        ' FORWARD ORDERS
        If total_no_records <> 0 Then

            ' TURNOVER
            If p7 = 1 Then
                ' As with job profit, the history timeframe halves the summed MEA value, while
                ' timeframe 2 averages it over the records found.
                row_tso.Item("ad_avgturnover") = Math.Round(row_data(19) / 2, 0)
            Else
                row_tso.Item("ad_avgturnover") = Math.Round(row_data(19) / total_no_records, 0)
            End If
        End If


        ' **************************************************************************************
        ' READ THROUGH ALL THE RELEVANT RECORDS AND ACCUMULATE OVERHEAD DEPARTMENT STAFFING,
        ' AFFECTS AND COSTS
        ' **************************************************************************************

        ' CLEAR OUT OH PERC % VARIABLE
        Array.Clear(ohperc, 0, ohperc.Length)

        ' SEQUENTIAL READ (ALL DATA POINTS WITHIN SELECTED FRAME)
        strSQL = "tsf_per >= " & startp & " and tsf_per <= " & endp
        ' The status rows are read a second time, in ascending period order, to accumulate figures
        ' for overhead departments 2 to 4 within each period.
        row_arr = local_ds.Tables("teams_status").Select(strSQL, "tsf_per asc")

        For Each row_ts In row_arr

            ' PROCESS RELEVANT RECORDS FOUND FOR EACH OVERHEAD DEPT
            For ohno = 2 To 4
                ' Each period and department is expected to have a teams_status_overheads row.
                ' row_tso here holds that overhead row, not the summary row.
                strSQL = "tsfo_per = " & row_ts.Item("tsf_per") & " and " & "tsfo_ohno = " & ohno
                tso_row_arr = local_ds.Tables("teams_status_overheads").Select(strSQL)
                row_tso = tso_row_arr(0)
                '
                ' GET CORRECT BENCH MARK STAFFING LVL THAT WAS IN FORCE FOR THAT PERIOD OF ACT FIGURE
                If row_ts.Item("tsf_actval") > 0 Then

                    ' The benchmark staff number is a history global, and the effort ratio is read
                    ' from the period's status row for the department being processed.
                    Select Case ohno
                        Case 2
                            benchnumstaff = g_histbenchhostaff
                            number_expstaff = row_ts.Item("tsf_hoeffortratio")
                        Case 3
                            benchnumstaff = g_histbenchqhsestaff
                            number_expstaff = row_ts.Item("tsf_qhseeffortratio")
                        Case 4
                            benchnumstaff = g_histbenchmeastaff
                            number_expstaff = row_ts.Item("tsf_meaeffortratio")
                    End Select
                    '
                    ' BENCH MARK STAFF NUMBER FOR THE ACT VALUE
                    ideal_numstaff = row_ts.Item("tsf_actval") * (benchnumstaff / g_histbenchohturnlvl)
                    ' ACTUAL STAFF NUMBER (COMPANY AND AGENCY)
                    actual_numstaff = row_tso.Item("tsfo_ovhcompnumstaff") + row_tso.Item("tsfo_ovhagennumstaff")
                    ' The benchmark staffing for the period is actval × bench /
                    ' g_histbenchohturnlvl. The actual-to-benchmark percentage is weighted by the
                    ' period's share of total activity. For example, actval 500 of a 2000 total,
                    ' with bench 10 and level 1000, gives ideal 5. Six actual staff give 120% ×
                    ' 0.25, which adds 30. The weights sum to 1 when every period's actval is
                    ' positive.
                    calc_value = (row_ts.Item("tsf_actval") / total_combined_cost) * (actual_numstaff / ideal_numstaff * 100)
                    ohperc(ohno, 1) += calc_value
                    '
                    ' AFFECT = WHEN THE EFFORT RATIO DIFFERS FROM 1, THE DIFFERENCE BETWEEN ACTUAL AND BENCH MARK STAFF
                    ' ....IS CHARGED AT THE DEPARTMENT'S RATE
                    '
                    Select Case number_expstaff
                        ' An effort ratio of exactly 1 gives no affect. Otherwise the staff
                        ' difference is charged at OverheadDepartments(ohno, 2) / 4 and rounded to
                        ' a whole number. For example, 6 - 5 at a rate of 40000 gives 10000. This
                        ' is then added negated, as -10000, to column 2.
                        Case Is < 1
                            calc_value = Math.Round((actual_numstaff - ideal_numstaff) * (OverheadDepartments(ohno, 2) / 4))
                        Case Is = 1
                            calc_value = 0
                        Case Is > 1
                            calc_value = Math.Round((actual_numstaff - ideal_numstaff) * (OverheadDepartments(ohno, 2) / 4))
                    End Select
                    ohperc(ohno, 2) += -1 * calc_value

                    ' INTERNAL EFFECTS
                    strSQL = "toj_per = " & row_ts.Item("tsf_per")
                    ' These are the team's ongoing jobs in the same period, and each job adds its
                    ' per-job affects to the department's net figure.
                    toj_row_arr = local_ds.Tables("teams_ongoing_jobs").Select(strSQL, "joo_jobnum")

                    For Each row_toj In toj_row_arr

                        ' ASSUME 1 REQUEST IS MADE PER PERIOD FOR AN OVH DEPT FOR A PARTICULAR JOB
                        Select Case ohno

                            Case 2

                                ' CALCULATE AFFECT FOR THE JOB PASSED
                                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "EXPBLDCOST", 1, factor)
                                ' The value in factor after the call is used as a percentage of
                                ' the job's expected build cost. For example, 3 on 200000 gives
                                ' 6000, which is added as -6000. Site cost for the same department
                                ' follows the same pattern.
                                calc_value = Math.Round(row_toj.Item("toj_expbldcost") * (factor / 100))
                                calc_value = -1 * calc_value
                                ohperc(ohno, 2) += calc_value

                                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "EXPSITECOST", 1, factor)
                                calc_value = Math.Round(row_toj.Item("toj_expsitecost") * (factor / 100))
                                calc_value = -1 * calc_value
                                ohperc(ohno, 2) += calc_value

                            Case 3

                                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "EXPBLDCOST", 2, factor)
                                ' For department 3, affector 2 is applied to build cost and
                                ' affector 1 to risk cost. Both are rounded and counted as
                                ' negative.
                                calc_value = Math.Round(row_toj.Item("toj_expbldcost") * (factor / 100))
                                calc_value = -1 * calc_value
                                ohperc(ohno, 2) += calc_value

                                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "RISKCOST", 1, factor)
                                calc_value = Math.Round(row_toj.Item("toj_riskcost") * (factor / 100))
                                calc_value = -1 * calc_value
                                ohperc(ohno, 2) += calc_value

                            Case 4

                                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "ACTVAL", 1, factor)
                                ' For department 4, affector 1 is applied to the job's activity
                                ' value and is added without the sign flip used for departments 2
                                ' and 3.
                                calc_value = Math.Round(row_toj.Item("toj_actval") * (factor / 100))
                                ohperc(ohno, 2) += calc_value

                        End Select

                    Next

                End If

                ' UNDERLYING STAFF COSTS
                ohperc(ohno, 3) = ohperc(ohno, 3) + row_tso.Item("tsfo_ovhcompstaffcost") + row_tso.Item("tsfo_ovhcomprecruittraincost") + row_tso.Item("tsfo_ovhcomppayoffcost") + row_tso.Item("tsfo_ovhagencost")
                ' Column 3 sums company staff, recruitment and training, payoff and agency cost.
                ' Column 4 sums agency cost alone. Both are added for every period, even where
                ' actval is not positive.
                ohperc(ohno, 4) += row_tso.Item("tsfo_ovhagencost")

            Next

        Next

        ' LOAD COMPANY LEVEL STAFF ALLOCATIONS
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)
        '
        row_tso = row_arr(0)
        ' The history timeframe reports a full allocation of 100 for each department. Timeframe 2
        ' reports the rounded weighted percentages from column 1.
        Select Case p7
            Case 1

                row_tso.Item("ad_ohreqstaffallocho") = 100
                row_tso.Item("ad_ohreqstaffallocqhse") = 100
                row_tso.Item("ad_ohreqstaffallocmea") = 100

            Case Else

                row_tso.Item("ad_ohreqstaffallocho") = Math.Round(ohperc(2, 1), 0)
                row_tso.Item("ad_ohreqstaffallocqhse") = Math.Round(ohperc(3, 1), 0)
                row_tso.Item("ad_ohreqstaffallocmea") = Math.Round(ohperc(4, 1), 0)

        End Select

        ' This loop writes each department's figures to its own overhead row. The company row was
        ' filled just above.
        For ohno = 2 To 4

            ' READ RELEVANT RECORD (ALL OVH DEPARTMENTS ARE REPRESENTED)
            strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = " & ohno
            row_arr = p1.Tables("companyperformancesummary").Select(strSQL)

            row_tso = row_arr(0)

            ' CAPACITY BASED IMPACT
            Select Case p7
                Case 1
                    ' *FXn Y5 for the history timeframe no figures are recorded, so take the full allocation
                    row_tso.Item("ad_ohreqstaffalloc") = 100

                Case Else

                    row_tso.Item("ad_ohreqstaffalloc") = Math.Round(ohperc(ohno, 1), 0)

            End Select

            ' NOT-CAPACITY BASED IMPACT
            row_tso.Item("ad_ohnetstaffingaffect") = ohperc(ohno, 2)
            row_tso.Item("ad_ohtotalcost") = ohperc(ohno, 3)
            If ohperc(ohno, 3) <> 0 Then
                ' This is the agency share of total department staff cost. For example, 20000 of
                ' 80000 gives 25.
                calc_value = ohperc(ohno, 4) / ohperc(ohno, 3) * 100
                row_tso.Item("ad_ohagencost") = Math.Round(calc_value, 0)
            End If

        Next


        ' **************************************************************************************
        ' READ THROUGH ALL THE RELEVANT RECORDS AND ACCUMULATE JOBS ON OFFER BY JOB
        ' **************************************************************************************

        ' CLEAR OUT VARIABLES 
        Array.Clear(row_data, 0, row_data.Length)

        ' SEQUENTIAL READ (ALL DATA POINTS WITHIN SELECTED FRAME)
        strSQL = "joo_per >= " & startp & " and joo_per <= " & endp
        ' The jobs offered in the range, ordered by job number, form the market that the team's
        ' identified jobs are compared against.
        jo_row_arr = local_ds.Tables("jobs_on_offer").Select(strSQL, "joo_jobnum asc")

        For Each row_jo In jo_row_arr

            ' VALUE OF JOBS ON OFFER
            row_data(1) += row_jo.Item("joo_approxval")

            ' VALUE OF JOBS IDENTIFIED
            strSQL = "joo_jobnum = " & row_jo.Item("joo_jobnum")
            ' A job counts as identified by the team when teams_jobs_identified has a row for its
            ' number. That table already holds only team p2's rows.
            ji_row_arr = local_ds.Tables("teams_jobs_identified").Select(strSQL)
            If ji_row_arr.Count > 0 Then
                row_ji = ji_row_arr(0)
                ' The identified value is also split by slot. Slots 3 to 7 hold joo_sect 1 to 5,
                ' slot 8 holds UK, slot 9 holds every other cou_id, and slots 10 to 12 hold
                ' joo_sizeid 1 to 3.
                row_data(2) += row_jo.Item("joo_approxval")

                ' SECTION
                row_data(2 + row_jo.Item("joo_sect")) += row_jo.Item("joo_approxval")

                ' COUNTRY
                Select Case row_jo.Item("cou_id")
                    ' Only the exact value "UK" counts as home, and any other country id counts as
                    ' overseas.
                    Case "UK"
                        row_data(8) += row_jo.Item("joo_approxval")
                    Case Else
                        row_data(9) += row_jo.Item("joo_approxval")
                End Select

                ' SIZE
                row_data(9 + row_jo.Item("joo_sizeid")) += row_jo.Item("joo_approxval")

            End If

        Next

        ' LOAD VARIABLES INTO TABLE
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)
        row_tso = row_arr(0)

        ' ad_mrkval is the total value offered and ad_mrkpreqval is the part the team identified,
        ' both stored unrounded.
        row_tso.Item("ad_mrkval") = row_data(1)
        row_tso.Item("ad_mrkpreqval") = row_data(2)
        ' For example, 500000 identified of 2000000 offered gives 25.
        If row_data(1) <> 0 Then
            calc_value = row_data(2) / row_data(1) * 100
            row_tso.Item("ad_mrkpreqshare") = Math.Round(calc_value, 0)
        End If
        ' Each breakdown is a percentage of the identified value, not of the whole market. The
        ' five section shares therefore add up to about 100, apart from rounding, when every
        ' joo_sect lies between 1 and 5.
        If row_data(2) <> 0 Then
            ' SECTION
            row_tso.Item("ad_mrkpreqshareind") = Math.Round(row_data(3) / row_data(2) * 100, 0)
            row_tso.Item("ad_mrkpreqsharebc") = Math.Round(row_data(4) / row_data(2) * 100, 0)
            row_tso.Item("ad_mrkpreqsharetra") = Math.Round(row_data(5) / row_data(2) * 100, 0)
            row_tso.Item("ad_mrkpreqshareene") = Math.Round(row_data(6) / row_data(2) * 100, 0)
            row_tso.Item("ad_mrkpreqsharews") = Math.Round(row_data(7) / row_data(2) * 100, 0)
            ' COUNTRY
            calc_value = row_data(8) / row_data(2) * 100
            row_tso.Item("ad_mrkpreqshareuk") = Math.Round(calc_value, 0)
            calc_value = row_data(9) / row_data(2) * 100
            row_tso.Item("ad_mrkpreqshareovr") = Math.Round(calc_value, 0)
            ' SIZE
            calc_value = row_data(10) / row_data(2) * 100
            row_tso.Item("ad_mrkpreqshareljobs") = Math.Round(calc_value, 0)
            calc_value = row_data(11) / row_data(2) * 100
            row_tso.Item("ad_mrkpreqsharemjobs") = Math.Round(calc_value, 0)
            calc_value = row_data(12) / row_data(2) * 100
            row_tso.Item("ad_mrkpreqsharesjobs") = Math.Round(calc_value, 0)
        End If


        ' **************************************************************************************
        ' READ THROUGH ALL THE RELEVANT RECORDS AND ACCUMULATE JOBS BID FOR BY JOB
        ' **************************************************************************************

        ' CLEAR OUT VARIABLES 
        Array.Clear(row_data, 0, row_data.Length)

        ' SET UP LOCAL VARIABLES
        Select Case p7
            ' The bid passes use a range one period earlier than the status passes. With
            ' g_lengthhist = 4, timeframe 1 is 1 to 3. With p3 = 9, timeframe 2 is 4 to 8 when the
            ' current period is included and 4 to 7 otherwise. The consultant-experience pass also
            ' reuses this range.
            Case 1
                startp = 1
                endp = g_lengthhist - 1
            Case 2
                startp = g_lengthhist
                If g_compstat = 2 And p4 = True Then
                    endp = p3 - 1
                Else
                    endp = p3 - 2
                End If
        End Select

        ' SELECT THE IDENTIFIED JOBS WITHIN THE TIMEFRAME
        strSQL = "tji_per >= " & startp & " and tji_per <= " & endp & " and " _
                & "(tji_status = 'NO_ATTEMPT_TO_PROCURE' or " _
                & " tji_status = 'PROCUREMENT_UNSUCCESSFUL' or " _
                & " tji_status = 'IN_PROGRESS' or " _
                & " tji_status = 'COMPLETED')"
        ' changed NO_BID ==> NO_ATTEMPT_TO_PROCURE, 25/05/2013
        ji_row_arr = local_ds.Tables("teams_jobs_identified").Select(strSQL, "joo_jobnum")

        ' SEQUENTIAL READ (ALL DATA POINTS WITHIN SELECTED FRAME)
        For Each row_ji In ji_row_arr

            ' NO OF JOBS ON OFFER
            row_data(1) = row_data(1) + 1

            ' if not NO ATTEMPT TO PROCURE, then update Bids volume
            If Not row_ji.Item("tji_status") = "NO_ATTEMPT_TO_PROCURE" Then

                ' GET JOB ON OFFER RECORD
                strSQL = "joo_jobnum = " & row_ji.Item("joo_jobnum")
                ' A job not marked NO_ATTEMPT_TO_PROCURE counts as bid for, and its offer record
                ' supplies its type, size and notional cost.
                jo_row_arr = local_ds.Tables("jobs_on_offer").Select(strSQL)
                row_jo = jo_row_arr(0)

                ' NO OF JOBS BID FOR
                row_data(2) = row_data(2) + 1

                ' JOBS BID FOR THAT WE LOST
                If row_ji.Item("tji_status") = "PROCUREMENT_UNSUCCESSFUL" Then

                    ' LOST JOBS
                    row_data(3) = row_data(3) + 1

                    ' REASON FOR LOSING
                    Text_To_Int_Conversion(row_ji.Item("tji_reasonforjobloss"), j, 0, "REASON_FOR_JOB_LOSS")
                    ' Text_To_Int_Conversion turns the loss-reason text into j, the slot of
                    ' intarr2 counted. Reasons 1 to 8 are reported later.
                    intarr2(j) = intarr2(j) + 1

                    ' JOBS WON
                Else

                    ' JOBS WON
                    row_data(4) = row_data(4) + 1

                    ' JOBS WON AND CONSULTANT
                    If row_jo.Item("joo_type") = "BO" Then
                        ' A won job of type "BO" is counted in slot 5 and any other type in slot
                        ' 6, which become ad_njwbo and ad_njwdb.
                        row_data(5) = row_data(5) + 1
                    Else
                        row_data(6) = row_data(6) + 1
                    End If

                    ' SIZE
                    intarr1(row_jo.Item("joo_sizeid")) = intarr1(row_jo.Item("joo_sizeid")) + 1

                    ' WORK VALUE OF JOBS WON 
                    row_data(7) = row_data(7) + row_ji.Item("tji_bid")

                    ' NOTIONAL MARGIN ON JOBS WON
                    row_data(8) = row_data(8) + row_jo.Item("joo_sensebidcost")

                    ' ACCUMULATE RISK DATA FOR THE JOB WON
                    Array.Clear(risk_data, 0, risk_data.Length)
                    strSQL = "joo_jobnum = " & row_ji.Item("joo_jobnum")
                    ' These are the risk decisions the team made for this won job. Each one adds
                    ' to the job's risk_data totals.
                    tdr_row_arr = local_ds.Tables("teams_decisions_risks").Select(strSQL, "joor_num")

                    For Each row_tdr In tdr_row_arr

                        ' GET JOB ON OFFER RISK RECORD
                        strSQL = "joo_jobnum = " & row_tdr.Item("joo_jobnum") & " and " & "joor_num = " & row_tdr.Item("joor_num")
                        ' The matching risk record on the offered job supplies the likelihood and
                        ' impact cost.
                        jor_row_arr = local_ds.Tables("jobs_on_offer_risks").Select(strSQL)
                        row_jor = jor_row_arr(0)

                        ' CONTINGENCY IN BID
                        risk_data(1) += row_tdr.Item("tdr_contingency")

                        ' MEAN RISK COST BY LIKELIHOOD
                        calc_value = (g_riskfact(row_jor.Item("joor_likelihoodid"), 3) + g_riskfact(row_jor.Item("joor_likelihoodid"), 4)) / 2
                        ' The mean risk factor is the average of columns 3 and 4 of g_riskfact for
                        ' the risk's likelihood, used as a percentage. For example, 10 and 30 give
                        ' 20%, and an impact of 50000 then gives 10000 in slot 2.
                        factor = row_jor.Item("joor_impactcost") * (calc_value / 100)
                        risk_data(2) += factor

                        ' ONGOING RISK RECORD
                        strSQL = "joo_jobnum = " & row_ji.Item("joo_jobnum") & " and " & "joor_num = " & row_tdr.Item("joor_num")
                        ' Only risks with an ongoing-risk record add to slots 3 to 11. Slot 3
                        ' holds the raw risk cost and slot 4 the adjusted risk cost.
                        tojr_row_arr = local_ds.Tables("teams_ongoing_jobs_risks").Select(strSQL)
                        If tojr_row_arr.Count <> 0 Then
                            row_tojr = tojr_row_arr(0)
                            risk_data(3) += row_tojr.Item("tojr_riskcost")
                            ' A hit is counted in slot 4 plus the likelihood id, so likelihoods 1
                            ' to 3 fill slots 5 to 7. These later become the high, medium and low
                            ' hit counts.
                            risk_data(4) += row_tojr.Item("tojr_adjriskcost")

                            ' HITS BY LIKELIHOOD
                            risk_data(4 + row_jor.Item("joor_likelihoodid")) += 1

                            ' RISK COST FACTORS BY INVESTMENT
                            factor = 0
                            For k = 1 To 100
                                ' Affectors 101 to 200 are summed as one total percentage. For
                                ' example, a total of 4 on a risk cost of 5000 adds 200 to slot 8.
                                Extract_Team_Period_Affects(p2, row_tojr("joo_jobnum"), row_tojr("tojr_per"), "RISKCOST", 100 + k, calc_value)
                                factor += calc_value
                            Next
                            risk_cost = factor / 100 * row_tojr.Item("tojr_riskcost")
                            risk_data(8) += risk_cost

                            ' RISK COST FACTORS BY QHSE
                            Extract_Team_Period_Affects(p2, row_tojr("joo_jobnum"), row_tojr("tojr_per"), "RISKCOST", 1, calc_value)
                            ' Affectors 1, 2 and 3 on RISKCOST each give a separate share of the
                            ' risk cost, which go to slots 9, 10 and 11.
                            risk_cost = calc_value / 100 * row_tojr.Item("tojr_riskcost")
                            risk_data(9) += risk_cost

                            ' RISK COST FACTORS BY PM
                            Extract_Team_Period_Affects(p2, row_tojr("joo_jobnum"), row_tojr("tojr_per"), "RISKCOST", 2, calc_value)
                            risk_cost = calc_value / 100 * row_tojr.Item("tojr_riskcost")
                            risk_data(10) += risk_cost

                            ' RISK COST FACTORS BY BIM
                            Extract_Team_Period_Affects(p2, row_tojr("joo_jobnum"), row_tojr("tojr_per"), "RISKCOST", 3, calc_value)
                            risk_cost = calc_value / 100 * row_tojr.Item("tojr_riskcost")
                            risk_data(11) += risk_cost
                        End If

                    Next

                    ' RATIO OF CONTINGENCY TO MEAN RISK COST (CAPPED AT 2)
                    If risk_data(2) <> 0 Then
                        ' Slot 2 changes here from the mean risk cost to the contingency-to-mean
                        ' ratio, capped at 2. For example, 15000 against 10000 gives 1.5, and
                        ' 25000 against 10000 gives 2. When the mean is 0, the slot already holds
                        ' 0.
                        factor = risk_data(1) / risk_data(2)
                        Select Case factor
                            Case 0
                                calc_value = 0
                            Case Is >= 2
                                calc_value = 2
                            Case Else
                                calc_value = factor
                        End Select
                        risk_data(2) = calc_value
                    End If

                    ' Each won job's risk totals are added into row_data slots 9 to 19. Slot 10
                    ' then holds a sum of capped ratios, which is averaged per job won when
                    ' written out.
                    row_data(9) = row_data(9) + risk_data(1)
                    row_data(10) = row_data(10) + risk_data(2)
                    row_data(11) = row_data(11) + risk_data(3)
                    row_data(12) = row_data(12) + risk_data(4)
                    row_data(13) = row_data(13) + risk_data(5)
                    row_data(14) = row_data(14) + risk_data(6)
                    row_data(15) = row_data(15) + risk_data(7)
                    row_data(16) = row_data(16) + risk_data(8)
                    row_data(17) = row_data(17) + risk_data(9)
                    row_data(18) = row_data(18) + risk_data(10)
                    row_data(19) = row_data(19) + risk_data(11)

                End If

            End If

        Next

        ' LOAD VARIABLES INTO TABLE
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)
        row_tso = row_arr(0)
        '
        ' JOBS ON OFFER
        row_tso.Item("ad_njo") = row_data(1)
        ' ad_njo counts every identified job of the four statuses, including those with no attempt
        ' to procure. ad_njbf counts only the jobs bid for.
        row_tso.Item("ad_njbf") = row_data(2)
        ' JOBS BID FOR
        If row_data(2) <> 0 Then
            row_tso.Item("ad_njl") = row_data(3)
            row_tso.Item("ad_njw") = row_data(4)
            ' AVG NO WON PER PERIOD
            calc_value = Math.Round(row_data(4) / (endp - startp + 1), 1)
            ' The per-period averages divide by the length of the shifted range. For example, 7
            ' wins over periods 4 to 8 give 7 / 5 = 1.4.
            row_tso.Item("ad_avgnumjobswon") = calc_value
            ' AVG AMT WON PER PERIOD
            calc_value = Math.Round(row_data(7) / (endp - startp + 1), 0)
            row_tso.Item("ad_avgamtworkwon") = calc_value
            ' AVG % MARGIN ON BID
            If row_data(8) <> 0 Then
                ' The margin is the bid value over the notional cost. For example, 1100000 against
                ' 1000000 gives 10.0.
                calc_value = Math.Round(((row_data(7) - row_data(8)) / row_data(8)) * 100, 1)
                row_tso.Item("ad_avgmrginworkwon") = calc_value
            End If
            ' The won-job breakdowns and risk figures are written only when at least one job was
            ' won, so their columns keep their defaults otherwise.
            If row_data(4) <> 0 Then
                row_tso.Item("ad_njwbo") = row_data(5)
                row_tso.Item("ad_njwdb") = row_data(6)
                row_tso.Item("ad_njwl") = intarr1(1)
                row_tso.Item("ad_njwm") = intarr1(2)
                row_tso.Item("ad_njws") = intarr1(3)
                row_tso.Item("ad_riskcontinbid") = row_data(9)
                ' This is the average capped contingency ratio per job won. For example, ratios of
                ' 1.5 and 2 give 1.8, rounded from 1.75.
                row_tso.Item("ad_riskmeacont") = Math.Round(row_data(10) / row_data(4), 1)
                row_tso.Item("ad_riskcost") = row_data(11)
                row_tso.Item("ad_adjriskcost") = row_data(12)
                If row_data(9) <> 0 Then
                    ' Raw and adjusted risk costs are shown as percentages of the contingency held
                    ' in bids.
                    row_tso.Item("ad_riskcostofcont") = Math.Round(row_data(11) / row_data(9) * 100, 0)
                    row_tso.Item("ad_adjriskcostofcont") = Math.Round(row_data(12) / row_data(9) * 100, 0)
                End If
                If row_data(11) <> 0 Then
                    ' The change from raw to adjusted risk cost is shown relative to the raw cost.
                    ' For example, 20000 falling to 15000 gives -25.0.
                    calc_value = row_data(12) - row_data(11)
                    row_tso.Item("ad_riskredduetomitigation") = Math.Round((calc_value / row_data(11) * 100), 1)
                End If
                row_tso.Item("ad_riskhighhit") = row_data(13)
                row_tso.Item("ad_riskmediumhit") = row_data(14)
                row_tso.Item("ad_risklowhit") = row_data(15)
                If row_data(11) <> 0 Then
                    ' Each affector group's risk cost share is shown as a percentage of the raw
                    ' risk cost.
                    row_tso.Item("ad_riskcostfactorinv") = Math.Round(row_data(16) / row_data(11) * 100, 1)
                    row_tso.Item("ad_riskcostfactorqhse") = Math.Round(row_data(17) / row_data(11) * 100, 1)
                    row_tso.Item("ad_riskcostfactorpm") = Math.Round(row_data(18) / row_data(11) * 100, 1)
                    row_tso.Item("ad_riskcostfactorbim") = Math.Round(row_data(19) / row_data(11) * 100, 1)
                End If
            End If
            ' The loss-reason counts are written only when at least one bid was lost.
            If row_data(3) <> 0 Then
                row_tso.Item("ad_joblossnumjobs") = intarr2(1)
                row_tso.Item("ad_joblossworkload") = intarr2(2)
                row_tso.Item("ad_joblossconexp") = intarr2(3)
                row_tso.Item("ad_joblossconbim") = intarr2(4)
                row_tso.Item("ad_joblossclientreltb") = intarr2(5)
                row_tso.Item("ad_joblossclientrelcr") = intarr2(6)
                row_tso.Item("ad_joblosslowbid") = intarr2(7)
                row_tso.Item("ad_joblosshighbid") = intarr2(8)
            End If
        End If


        ' **********************************
        ' CONSULTANT EXPERIENCE
        ' **********************************

        ' CLEAR OUT VARIABLES 
        Array.Clear(row_data, 0, row_data.Length)

        ' This pass uses the same shifted range as the bid pass, limited to jobs in progress or
        ' completed.
        strSQL = "tji_per >= " & startp & " and tji_per <= " & endp & " and" _
               & " (tji_status = 'IN_PROGRESS' or " _
               & " tji_status = 'COMPLETED')"
        ji_row_arr = local_ds.Tables("teams_jobs_identified").Select(strSQL, "joo_jobnum")

        ' SEQUENTIAL READ (ALL DATA POINTS WITHIN SELECTED FRAME)
        For Each row_ji In ji_row_arr

            ' JOB ON OFFER INFO
            strSQL = "joo_jobnum = " & row_ji.Item("joo_jobnum")
            jo_row_arr = local_ds.Tables("jobs_on_offer").Select(strSQL)
            row_jo = jo_row_arr(0)

            ' CONSULTANT EXPERIENCE 
            If row_jo.Item("joo_type") = "DB" Then

                ' Only jobs of type "DB" count here. Slot 1 counts them, slot 2 sums the
                ' experience rating, slot 3 counts the jobs that used a BIM model, and slot 4 sums
                ' their BIM rating.
                row_data(1) += 1

                ' WEIGHTING
                row_data(2) += row_ji.Item("tji_exprat")

                ' EXISTENCE OF A BIM MODEL
                If row_jo.Item("joo_bimmodelused") Then
                    row_data(3) += 1
                    ' BIM RATING
                    row_data(4) += row_ji.Item("tji_bimrat")
                End If

            End If

        Next

        ' LOAD VARIABLES INTO TABLE
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)
        row_tso = row_arr(0)
        '
        If row_data(1) <> 0 Then
            ' These are plain means, to one decimal place. The BIM mean covers only the jobs that
            ' used a BIM model.
            calc_value = Math.Round(row_data(2) / row_data(1), 1)
            row_tso.Item("ad_avgconexpweight") = calc_value
        End If
        If row_data(3) <> 0 Then
            calc_value = Math.Round(row_data(4) / row_data(3), 1)
            row_tso.Item("ad_avgconbimweight") = calc_value
        End If


        ' **************************************************************************************
        ' INITIALISE EXTRA VARIABLES AND READ THROUGH ALL THE RELEVANT RECORDS AND ACCUMULATE 
        ' DATA BY ONGOING JOB BY TEAM
        ' **************************************************************************************

        ' SET UP LOCAL VARIABLES
        Select Case p7
            ' The range is reset to the unshifted periods used by the status passes, for the
            ' ongoing-job and completion passes that follow.
            Case 1
                startp = 1
                endp = g_lengthhist
            Case 2
                startp = g_lengthhist + 1
                If g_compstat = 2 And p4 = True Then
                    endp = p3
                Else
                    endp = p3 - 1
                End If
        End Select

        ' CLEAR OUT VARIABLES
        Array.Clear(row_data, 0, row_data.Length)
        ' total_no_records is reset so that it counts ongoing-job rows in this pass.
        total_no_records = 0

        ' SEQUENTIAL READ (ALL DATA POINTS WITHIN SELECTED FRAME)
        strSQL = "toj_per >= " & startp & " and toj_per <= " & endp
        ' Each ongoing-job row in the range counts as one record, so a job running across several
        ' periods is counted once for each period.
        toj_row_arr = local_ds.Tables("teams_ongoing_jobs").Select(strSQL, "joo_jobnum")

        For Each row_toj In toj_row_arr

            ' GET RELEVANT JOB ON OFFER RECORD
            strSQL = "joo_jobnum = " & row_toj.Item("joo_jobnum")
            jo_row_arr = local_ds.Tables("jobs_on_offer").Select(strSQL)
            ' The offer record supplies the job type, which decides whether build cost reductions
            ' apply.
            row_jo = jo_row_arr(0)

            ' NO OF RECORDS FOUND
            total_no_records = total_no_records + 1

            ' CUMULATE TOTALS
            row_data(1) += row_toj.Item("toj_totcost")
            ' Slot 1 sums the total job cost, which is the base for the labour percentages. Slot 2
            ' sums the basic project manager weighting.
            row_data(2) += row_toj.Item("toj_prjmanbasicweighting")

            For i = 1 To 4
                ' Affectors 1 to 4 on the basic weighting fill slots 3 to 6. Their means become
                ' the four project manager adjustment columns, in that order.
                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "PRJMANBASICWEIGHTING", i, calc_value)
                row_data(2 + i) += calc_value
            Next

            row_data(7) += row_toj.Item("toj_prjmanadjweighting")

            ' Resignation flag 1 is counted in slot 8 and flag 2 in slot 9. Any other value is not
            ' counted.
            Select Case row_toj.Item("toj_prjmanresflag")
                Case 1
                    row_data(8) += 1
                Case 2
                    row_data(9) += 1
            End Select

            ' CORRECT TO NET BONUS COST: COMPARE THE BONUS EFFECT AT THE ADJUSTED WEIGHTING WITH THAT AT THE WEIGHTING
            ' ....WITHOUT THE PROJECT MANAGER AFFECT 2, NET OF THE BONUS COST
            If row_toj.Item("toj_prjmanbonus") > 0 Then
                ' The effect percentage is (5 - w) / 4 × g_worstprjmanaffvalue when w ≤ 5, and (w
                ' - 5) / 5 × g_bestprjmanaffvalue otherwise. For example, with best = 10, w = 7
                ' gives 4%, so expval 100000 gives 4000 without affector 2. The adjusted w = 8
                ' gives 6%, which is 6000. Less a bonus cost of 1500, this adds 500 to slot 10.
                ' The shared global g_effmean is left holding the last effect computed.
                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "PRJMANBASICWEIGHTING", 2, factor)
                calc_value = row_toj.Item("toj_prjmanadjweighting") - factor
                ' calc affect without project manager affect 2
                Select Case calc_value
                    Case Is <= 5
                        g_effmean = ((5 - calc_value) / 4) * g_worstprjmanaffvalue
                    Case Else
                        g_effmean = ((calc_value - 5) / 5) * g_bestprjmanaffvalue
                End Select
                calc_value = Math.Round(g_effmean, 2)
                ' expval at this affect value
                factor = Math.Round(row_toj.Item("toj_expval") * (calc_value / 100), 0)
                '
                calc_value = row_toj.Item("toj_prjmanadjweighting")
                Select Case calc_value
                    Case Is <= 5
                        g_effmean = ((5 - calc_value) / 4) * g_worstprjmanaffvalue
                    Case Else
                        g_effmean = ((calc_value - 5) / 5) * g_bestprjmanaffvalue
                End Select
                calc_value = Math.Round(g_effmean, 2)
                ' expval at current affect value
                adj_bonus_cost = Math.Round(row_toj.Item("toj_expval") * (calc_value / 100), 0)
                ' net gain = change in expval less the bonus cost
                row_data(10) = row_data(10) + adj_bonus_cost - factor - row_toj.Item("toj_prjmanbonuscost")
            End If

            ' LABOUR USED (USE COMBINED OF OWN & SUB)
            factor = row_toj.Item("toj_ownlaballoc") + row_toj.Item("toj_sublaballoc")
            ' Slot 11 sums all labour allocated and slot 12 sums the subcontract part. Their ratio
            ' becomes the sub and own labour split.
            row_data(11) += factor
            row_data(12) += row_toj.Item("toj_sublaballoc")

            ' LABOUR CONTRIBUTION TO JOB COST
            row_data(13) += row_toj.Item("toj_addlabsubpremium")
            ' Slots 13 to 15 sum the subcontract premium, recruit training cost and own-labour
            ' payoff added to job cost.
            row_data(14) += row_toj.Item("toj_addlabtrainingcost")
            row_data(15) += row_toj.Item("toj_addlabownlabpayoff")

            ' EFFICIENT LABOUR
            row_data(16) += row_toj.Item("toj_efflab")

            ' COST OF INEFFICIENT LABOUR IN JOB
            row_data(17) = row_data(17) + row_toj.Item("toj_addlabcostom") + row_toj.Item("toj_addlabcostec")

            ' FIND REDUCTION IN BUILD COST
            If row_jo.Item("joo_type") = "DB" Then
                ' Only "DB" jobs add build cost to slot 18. Affectors 3 and 4 on that cost add
                ' their reductions to slot 19.
                row_data(18) += row_toj.Item("toj_expbldcost")

                ' BY INDIRECT COST REDUCTION
                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "EXPBLDCOST", 3, calc_value)
                row_data(19) += calc_value / 100 * row_toj.Item("toj_expbldcost")

                ' BY RISK COST REDUCTION
                Extract_Team_Period_Affects(p2, row_toj("joo_jobnum"), row_toj("toj_per"), "EXPBLDCOST", 4, calc_value)
                row_data(19) += calc_value / 100 * row_toj.Item("toj_expbldcost")

            End If

            ' CHANGE IN JOB COST FROM EXTERNAL AFFECTS (AFFECTOR > 200)
            ' ....ON BUILD COST
            strSQL = "joo_jobnum = " & row_toj.Item("joo_jobnum") & " and " & "tpaf_per = " & row_toj.Item("toj_per") & " and " _
                   & "tpaf_what = 'EXPBLDCOST' and " _
                   & "tpaf_affector > 200"
            ' Affects with an affector number above 200 are applied as percentages of the job's
            ' expected build cost. For example, a change of 2 on 300000 adds 6000 to slot 20.
            tpaf_row_arr = local_ds.Tables("teams_period_affects").Select(strSQL)
            For Each row_tpaf In tpaf_row_arr
                row_data(20) += ((row_tpaf.Item("tpaf_change") / 100) * row_toj.Item("toj_expbldcost"))
            Next

            ' ....ON SITE COST
            strSQL = "joo_jobnum = " & row_toj.Item("joo_jobnum") & " and " & "tpaf_per = " & row_toj.Item("toj_per") & " and " _
                   & "tpaf_what = 'EXPSITECOST' and " _
                   & "tpaf_affector > 200"
            ' Site cost affects above 200 add to the same slot 20, so the reported figure combines
            ' build and site cost.
            tpaf_row_arr = local_ds.Tables("teams_period_affects").Select(strSQL)
            For Each row_tpaf In tpaf_row_arr
                row_data(20) += ((row_tpaf.Item("tpaf_change") / 100) * row_toj.Item("toj_expsitecost"))
            Next

        Next

        ' LOAD VARIABLES INTO TABLE
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)
        row_tso = row_arr(0)
        '
        row_tso.Item("ad_numongoingrecs") = total_no_records
        ' The six project manager means are written only when ongoing records exist, and each is
        ' rounded to two decimal places.
        If total_no_records <> 0 Then

            ' PROJECT MANAGER BASICS
            calc_value = row_data(2) / total_no_records
            row_tso.Item("ad_avgpmbasicweighting") = Math.Round(calc_value, 2)

            calc_value = row_data(3) / total_no_records
            row_tso.Item("ad_avgpmperwcadj") = Math.Round(calc_value, 2)

            calc_value = row_data(4) / total_no_records
            row_tso.Item("ad_avgpmbonadj") = Math.Round(calc_value, 2)

            calc_value = row_data(5) / total_no_records
            row_tso.Item("ad_avgpmdsthoadj") = Math.Round(calc_value, 2)

            calc_value = row_data(6) / total_no_records
            row_tso.Item("ad_avgpmtakingoveradj") = Math.Round(calc_value, 2)

            calc_value = row_data(7) / total_no_records
            row_tso.Item("ad_avgpmadjweighting") = Math.Round(calc_value, 2)

        End If

        ' The resignation counts and net bonus gain are written even when no records were found,
        ' in which case they are 0.
        row_tso.Item("ad_numpmresduetodisaff") = row_data(8)
        row_tso.Item("ad_numpmresduetohh") = row_data(9)
        row_tso.Item("ad_pmnetbonusgain") = row_data(10)

        ' LABOUR USED
        row_tso.Item("ad_actlab") = row_data(11)
        If row_data(11) <> 0 Then
            calc_value = row_data(12) / row_data(11) * 100
            row_tso.Item("ad_labusedwassub") = Math.Round(calc_value, 0)
            ' The own-labour share is 100 minus the rounded sub share. For example, 30 of 120
            ' gives 25 sub and 75 own.
            row_tso.Item("ad_labusedwasown") = 100 - row_tso.Item("ad_labusedwassub")
        End If

        ' LABOUR CONTRIBUTION TO JOB COST
        factor = row_data(1) - row_data(13)
        If factor <> 0 Then
            ' Each added cost is measured against the job cost without it. For example, a total of
            ' 105000 including a premium of 5000 gives 5000 / 100000 = 5.00. The recruit and
            ' payoff figures follow the same rule.
            calc_value = (row_data(13) / factor) * 100
            row_tso.Item("ad_incjobcostsubprem") = Math.Round(calc_value, 2)
        End If
        factor = row_data(1) - row_data(14)
        If factor <> 0 Then
            calc_value = (row_data(14) / factor) * 100
            row_tso.Item("ad_incjobcostnewrecruit") = Math.Round(calc_value, 2)
        End If
        factor = row_data(1) - row_data(15)
        If factor <> 0 Then
            calc_value = (row_data(15) / factor) * 100
            row_tso.Item("ad_incjobcostownlabpayoff") = Math.Round(calc_value, 2)
        End If

        ' RELATE EFF LAB INTO COST TERMS
        factor = row_data(11) - row_data(16)
        ' Inefficient labour is the share not marked efficient. For example, 200 used with 180
        ' efficient gives 10.0.
        If row_data(11) <> 0 Then
            calc_value = (factor / row_data(11)) * 100
            row_tso.Item("ad_inefflab") = Math.Round(calc_value, 1)
        End If
        factor = row_data(1) - row_data(17)
        If factor <> 0 Then
            calc_value = (row_data(17) / factor) * 100
            ' The cost of inefficient labour is measured against the job cost without it, like the
            ' other labour additions.
            row_tso.Item("ad_incjobcostinefflab") = Math.Round(calc_value, 2)
        End If

        ' BUILD COST REDUCTION
        ' ....by indirect cost reduction and risk cost reduction
        If row_data(18) <> 0 Then
            ' This is the combined indirect and risk reduction as a percentage of the build cost
            ' of "DB" jobs.
            calc_value = row_data(19) / row_data(18) * 100
            row_tso.Item("ad_conredinbldcst") = Math.Round(calc_value, 2)
        End If

        ' EXTERNAL AFFECTS MODIFICATION TO JOB COST
        factor = sum_combined_cost - row_data(20)
        ' The external affects are measured against sum_combined_cost from the first status pass,
        ' less the affects themselves.
        If factor <> 0 Then
            calc_value = row_data(20) / factor * 100
            row_tso.Item("ad_chgjobcstwe") = Math.Round(calc_value, 2)
        End If


        ' *******************************************************************************************
        ' INITIALISE EXTRA VARIABLES AND READ THROUGH ALL THE RELEVANT RECORDS AND ACCUMULATE 
        ' NO OF PROJECTS COMPLETED EARLY/ON TIME/LATE AND COMPETITIVENESS RATIO
        ' *******************************************************************************************

        ' CLEAR OUT VARIABLES
        Array.Clear(row_data, 0, row_data.Length)

        ' READ DATA DEPENDING ON TIMEFRAME REQUIRED
        strSQL = "tji_status = 'COMPLETED' and " _
                & "tji_perfin >= " & startp & " and tji_perfin <= " & endp
        ' Completed jobs are selected by their finishing period, so a job counts in the timeframe
        ' in which it finished.
        ji_row_arr = local_ds.Tables("teams_jobs_identified").Select(strSQL, "joo_jobnum")

        ' SEQUENTIAL READ (ALL DATA POINTS WITHIN SELECTED FRAME)
        For Each row_ji In ji_row_arr

            ' GET RELEVANT ONGOING JOB RECORD
            strSQL = "joo_jobnum = " & row_ji.Item("joo_jobnum") & " and " _
                    & "toj_per = " & row_ji.Item("tji_perfin")
            ' The ongoing-job row at the finishing period supplies the competitiveness ratio at
            ' completion.
            toj_row_arr = local_ds.Tables("teams_ongoing_jobs").Select(strSQL)
            row_toj = toj_row_arr(0)

            ' APPRAISE JOBS STATUS AT COMPLETION
            Select Case row_ji.Item("tji_compstatus")

                ' Completion status "E" counts as early and "O" as on time. Any other status,
                ' including a blank, counts as late.
                Case "E"

                    row_data(1) += 1

                Case "O"

                    row_data(2) += 1

                Case Else

                    row_data(3) += 1

            End Select

            ' GET COMPETITIVENESS RATIO
            row_data(4) += row_toj.Item("toj_compratio")
            ' Slot 5 counts the completed jobs read, and it is the divisor for the average
            ' competitiveness ratio.
            row_data(5) += 1

        Next

        ' LOAD VARIABLES INTO TABLE
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)
        row_tso = row_arr(0)
        '
        row_tso.Item("ad_njfearly") = row_data(1)
        row_tso.Item("ad_njfontime") = row_data(2)
        row_tso.Item("ad_njflate") = row_data(3)
        '
        If row_data(5) <> 0 Then
            calc_value = row_data(4) / row_data(5)
            ' This is the mean competitiveness ratio at completion, to two decimal places. It is
            ' left at 0 when no jobs completed.
            row_tso.Item("ad_avgcompratio") = Math.Round(calc_value, 2)
        End If

        ' *************************************************************************************************************
        ' READ THE CLIENT RELATIONSHIP BAND TOTALS OF THE CURRENT PERIOD
        ' *************************************************************************************************************

        ' DEFINE RECORD OF INTEREST (CURRENT PERIOD)
        Select Case p7
            Case 1
                ' The history timeframe reads the status row for period 4 whatever g_lengthhist
                ' is. Timeframe 2 reads the last period of its range.
                strSQL = "tsf_per = 4"
            Case 2
                If g_compstat = 2 And p4 = True Then
                    strSQL = "tsf_per = " & p3
                Else
                    strSQL = "tsf_per = " & p3 - 1
                End If
        End Select

        ' READ DATA
        row_arr = local_ds.Tables("teams_status").Select(strSQL)
        ' Client band counts are a snapshot of one period, not a sum over the range. The first
        ' matching row is used.
        row_ts = row_arr(0)

        ' LOAD CLIENT REL BAND TOTALS INTO COMPANY PERFORMANCE SUMMARY TABLE
        strSQL = "tem_num = " & p2 & " and ad_timeframe = " & p7 & " and ad_sect = 0 and ad_ohno = 0"
        row_arr = p1.Tables("companyperformancesummary").Select(strSQL)
        row_tso = row_arr(0)
        '
        row_tso.Item("ad_numclientrelsepoor") = row_ts.Item("tsf_numclientrelsepoor")
        ' Each band count is copied as it stands from that period's status row.
        row_tso.Item("ad_numclientrelsvpoor") = row_ts.Item("tsf_numclientrelsvpoor")
        row_tso.Item("ad_numclientrelspoor") = row_ts.Item("tsf_numclientrelspoor")
        row_tso.Item("ad_numclientrelssat") = row_ts.Item("tsf_numclientrelssat")
        row_tso.Item("ad_numclientrelsfgood") = row_ts.Item("tsf_numclientrelsfgood")
        row_tso.Item("ad_numclientrelsgood") = row_ts.Item("tsf_numclientrelsgood")
        row_tso.Item("ad_numclientrelsvgood") = row_ts.Item("tsf_numclientrelsvgood")
        row_tso.Item("ad_numclientrelsegood") = row_ts.Item("tsf_numclientrelsegood")
        row_tso.Item("ad_numclientrelsexc") = row_ts.Item("tsf_numclientrelsexc")
        row_tso.Item("ad_numclientrelsperf") = row_ts.Item("tsf_numclientrelsperf")

    End Sub

#End Region

End Module
