Partial Module EiModSubsShared
    Public Sub Extract_Period_Analysis(ByRef p1 As DataSet, ByVal p2 As Integer, ByVal p3 As Integer, ByVal p4 As Boolean, ByVal p5 As Integer)

        'Extracts 'period history' analysis data into the datastore for given team
        'p1 = datastore - input and output
        'p2 = team number (live or live base llu)
        'p3 = current projection period - used to set the status of each period
        'p4 = boolean as to whether current period is active - processed
        'p5 = country to be included in the analysis ( 0 = all, 1 = UK, 2 = ex UK)

        Dim j, k, l As Integer
        Dim sqlstring As String
        Dim strper As String
        Dim adr As DataRow
        Dim jdr, rdr As DataRow
        Dim w3dr As DataRow
        Dim sdt As DataTable
        Dim sdc As DataColumn
        Dim ds2 As New DataSet
        Dim strselection As String 'country section of selection statement
        Dim adapter, adapter2, adapter3, adapter4, adapter5 As OleDb.OleDbDataAdapter
        'arrays used to accumulate totals
        Dim sumdata(22, 5, 16) As Single

        'clear any previous history data
        If Not p1.Tables("periodhistory") Is Nothing Then
            ' Tables.Add with a name already in the collection throws DuplicateNameException, so
            ' the old table is dropped first and each call rebuilds it from scratch.
            p1.Tables.Remove("periodhistory")
        End If

        'add data table
        sdt = p1.Tables.Add("periodhistory")

        'add data columns (initialised where necessary)
        sdc = sdt.Columns.Add("ad_per", GetType(System.Int32)) ' e.g. 1,2.3 - must match row number
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_perstatus", GetType(System.String)) ' e.g. 'C' = current, 'P' = past, 'F' = future
        sdc.DefaultValue = ""
        sdc = sdt.Columns.Add("ad_perdesclong", GetType(System.String)) 'e.g.last year, current year, next year
        sdc.DefaultValue = ""
        sdc = sdt.Columns.Add("ad_perdescshort", GetType(System.String)) 'e.g. 'last', 'curr', 'next'. next+1, 'next+2 etc
        sdc.DefaultValue = ""
        ' The zero defaults on ad_sect and ad_ohno are what mark row types. The period summary row
        ' has both at 0, sector rows have only ad_sect set, and overhead rows have only ad_ohno
        ' set. The later Select filters rely on this, so these defaults must stay 0.
        sdc = sdt.Columns.Add("ad_sect", GetType(System.Int32)) ' e.g. 1,2.3 - must match row number - position
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_sectdesc", GetType(System.String))
        sdc.DefaultValue = ""
        sdc = sdt.Columns.Add("ad_ohno", GetType(System.Int32)) ' e.g. 1,2.3 - must match row number - position
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_ohdept", GetType(System.String))
        sdc.DefaultValue = ""
        sdc = sdt.Columns.Add("ad_mrkval", GetType(System.Single))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrkshare", GetType(System.Single))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_secmrkeffort", GetType(System.Single))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_countrypreference", GetType(System.String))
        sdc.DefaultValue = ""
        sdc = sdt.Columns.Add("ad_jobsizepreference", GetType(System.String))
        sdc.DefaultValue = ""
        sdc = sdt.Columns.Add("ad_mrknumjob", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumjobl", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumjobm", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumjobs", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumriskha", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumriskma", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumriskla", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumriskhh", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumriskmh", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrknumrisklh", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrkpreqval", GetType(System.Single))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrkpreqshare", GetType(System.Single))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrkpreqnumjob", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrkpreqnumjobl", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrkpreqnumjobm", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_mrkpreqnumjobs", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_turnover", GetType(System.Single))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_ovhmrknumstaff", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_ovhcompnumstaff", GetType(System.Int32))
        sdc.DefaultValue = 0
        sdc = sdt.Columns.Add("ad_ovhagennumstaff", GetType(System.Int32))
        sdc.DefaultValue = 0

        'Determine country selection for later use against jobs on offer data
        'Used appropriate selection statement

        Select Case p5
            ' p5 must be 0, 1 or 2. Any other value leaves strselection as Nothing, so the filter
            ' built later starts with " and" and the Select on jobs_on_offer fails to parse.
            Case 0 ' all countries
                strselection = "cou_id <> ''"
            Case 1 ' UK only
                strselection = "cou_id = 'UK'"
            Case 2 ' Ex UK
                strselection = "(not cou_id = 'UK')"
        End Select

        'load all tables required for current team into dataset
        'tends to be quicker than constructing multiple sql strings to pick rows
        'also loads ALL data - so will encompass rows of input data for inactive reporting periods

        Try

            'from relevant jobs_on_offer plus risks (deleted rows not removed)

            sqlstring = "Select * from jobs_on_offer"
            adapter = New OleDb.OleDbDataAdapter(sqlstring, Connection)
            adapter.Fill(ds2, "jobs_on_offer")

            sqlstring = "Select * from jobs_on_offer_risks"
            adapter2 = New OleDb.OleDbDataAdapter(sqlstring, Connection)
            adapter2.Fill(ds2, "jobs_on_offer_risks")

            'pick up jobs identified for 'next person'

            sqlstring = "Select * from teams_jobs_identified where tem_num = " & p2
            adapter3 = New OleDb.OleDbDataAdapter(sqlstring, Connection)
            adapter3.Fill(ds2, "teams_jobs_identified")

            'teams_status (for marketing effort and overhead numbers)

            sqlstring = "select * from teams_status where tem_num = " & p2
            adapter4 = New OleDb.OleDbDataAdapter(sqlstring, Connection)
            adapter4.Fill(ds2, "teams_status")

            sqlstring = "Select * from teams_status_overheads where tem_num = " & p2
            adapter5 = New OleDb.OleDbDataAdapter(sqlstring, Connection)
            adapter5.Fill(ds2, "teams_status_overheads")


        Catch ex As Exception
            MsgBox("failed filling of datastore in EiModSubsShared/Extract_Period_Analysis")
            Exit Sub
        End Try

        'populate datatable wih necessary rows
        For l = 1 To LevelCount
            adr = sdt.NewRow
            adr.Item("ad_per") = l
            ' j is reused here as a temporary offset. If g_compstat is 2 and p4 is True, the
            ' current period is marked "P" rather than "C".
            j = l - p3 'calculate status ie curr, past, future
            Select Case j
                Case Is < 0
                    adr.Item("ad_perstatus") = "P"
                Case 0
                    adr.Item("ad_perstatus") = "C"
                    If g_compstat = 2 And p4 Then
                        adr.Item("ad_perstatus") = "P"
                    End If
                Case Is > 0
                    adr.Item("ad_perstatus") = "F"
            End Select
            ' The cases are tested in order and the first match wins, so this assumes g_ctly >=
            ' g_lengthhist. For example, with g_lengthhist 3 and g_ctly 6, periods 1-3 are
            ' History, 4-6 are Early and 7 onwards are Later.
            Select Case l
                Case Is <= g_lengthhist
                    adr.Item("ad_perdesclong") = "History"
                    adr.Item("ad_perdescshort") = "Hist"
                Case Is <= g_ctly
                    adr.Item("ad_perdesclong") = "Early Years"
                    adr.Item("ad_perdescshort") = "Early"
                Case Else
                    adr.Item("ad_perdesclong") = "Later Years"
                    adr.Item("ad_perdescshort") = "Later"
            End Select

            ' Each period gets exactly 10 rows: one summary row, five sector rows and four
            ' overhead rows. This is why the later adrs(0) lookups find a single row.
            sdt.Rows.Add(adr)

            'Extract sector data plus associated markets and overhead data

            For j = 1 To 5
                adr = sdt.NewRow
                adr.Item("ad_per") = l
                adr.Item("ad_sect") = j
                adr.Item("ad_sectdesc") = SectorStandards(j, 1)
                sdt.Rows.Add(adr)
            Next

            'Extract overhead dept data

            For j = 1 To 4
                adr = sdt.NewRow
                adr.Item("ad_per") = l
                adr.Item("ad_ohno") = j
                adr.Item("ad_ohdept") = OverheadDepartments(j, 1)
                sdt.Rows.Add(adr)
            Next

        Next

        'clear accumulation array
        Array.Clear(sumdata, 0, sumdata.Length)

        'Populate data store with values from jobs_on_offer and jobs_on_offer_risk tables
        'This operation performed against active reporting project periods only
        'ie: history required to derive initial position at the end of last period
        'plus all future periods within the plan horizon for the current simulation cycle
        'starts from first period within the plan horizon

        'Select all jobs on offer data
        'ordered by jobs number - ensures that data entered row by row into datastore in confirm to sort order
        'hence performance is optimised

        strper = strselection & " and " & "joo_per >= " & 1 & " and " & "joo_per <= " & LevelCount & " "

        Dim adrs() As DataRow
        Dim jdrs() As DataRow

        jdrs = ds2.Tables("jobs_on_offer").Select(strper, "joo_jobnum asc")

        For Each jdr In jdrs
            ' joo_per is already limited to 1..LevelCount by the filter. However, sumdata's first
            ' dimension ends at 22, so a LevelCount above 22 throws IndexOutOfRangeException here.
            ' joo_sect must be 1 to 5, because 0 would add the job into the overall slot twice.
            l = jdr("joo_per")
            j = jdr("joo_sect")

            'Accumulate data for sector totals
            'sumdata(l, 0, 1) - will cumulate the overall approx job value 
            'sumdata(l, 0, 2) - count number of jobs in period
            'sumdata(l, 0, 3) - count number of large jobs ie potential
            'sumdata(l, 0, 4) - count number of medium jobs ie potential with/without risks
            'sumdata(l, 0, 5) - count number of small jobs ie potential with no risks

            'System of column naming convention applied (first figure = sector number, second = status, 3rd = risk categories)

            sumdata(l, 0, 1) = sumdata(l, 0, 1) + jdr("joo_approxval")
            sumdata(l, 0, 2) = sumdata(l, 0, 2) + 1
            ' joo_sizeid must be 1 to 3, giving slots 3 to 5. Any other value writes into the
            ' count or risk slots, or runs past the array.
            sumdata(l, 0, 2 + jdr("joo_sizeid")) = sumdata(l, 0, 2 + jdr("joo_sizeid")) + 1

            'Sector totals for market
            sumdata(l, j, 1) = sumdata(l, j, 1) + jdr("joo_approxval")
            sumdata(l, j, 2) = sumdata(l, j, 2) + 1
            sumdata(l, j, 2 + jdr("joo_sizeid")) = sumdata(l, j, 2 + jdr("joo_sizeid")) + 1

            'cumulate data for potential, riskadjust, and prequal jobs by finding any jobs identified with a strike on the job
            'there is not necessarily a link as a job may have been removed from riskdata ie no associated data rows 

            Dim strper2 As String = "joo_jobnum = " & jdr("joo_jobnum")
            Dim riskv() As DataRow
            ' A job may have zero, one or several risk rows. The likelihood counts are therefore
            ' counts of risk rows, not of jobs.
            riskv = ds2.Tables("jobs_on_offer_risks").Select(strper2, "joor_num asc")

            ' joor_likelihoodid must be 1 to 3. It maps to slots 6 to 8 here and to 9 to 11 for
            ' strikes.
            For Each rdr In riskv
                'sumdata(l, 0, 6) to (11) - will record number of jobs at each risk level :- potential, riskadjust, prequal etc etc
                sumdata(l, 0, 5 + rdr("joor_likelihoodid")) = sumdata(l, 0, 5 + rdr("joor_likelihoodid")) + 1
                'accumulate jobs totals for market
                sumdata(l, j, 5 + rdr("joor_likelihoodid")) = sumdata(l, j, 5 + rdr("joor_likelihoodid")) + 1

                'Also cumulate data for risk adjust jobs
                'Note: In theory no need to perform the risk adjust calclation until the planning period!!! 
                'But, may be advantageous to show details before / in final planning period
                'For this checks if an adjustment has been made to the job status ie escalated to orders in hand 
                If rdr("joor_riskstrikes") Then
                    ' A struck risk is counted in a later period, not in the job's own period. For
                    ' example, a job in period 3 with joor_riskper 2 is counted in period 6.
                    k = jdr("joo_per") + rdr("joor_riskper") + 1
                    If k <= LevelCount Then ' => move data ONLY if risk adjust job moved within the simulation horz 
                        sumdata(k, 0, 8 + rdr("joor_likelihoodid")) = sumdata(k, 0, 8 + rdr("joor_likelihoodid")) + 1
                        sumdata(k, j, 8 + rdr("joor_likelihoodid")) = sumdata(k, j, 8 + rdr("joor_likelihoodid")) + 1
                        'will accumulate detail data within riskadjust and market section
                    End If
                End If

                'accumulation of pre-qual data
                'not required for marketing or overhead data 

            Next

            'end of job/risk section

            If Not p2 = 0 Then
                'Find any jobs_identified associated with the job number
                'individual number stored in joo_jobnum

                strper2 = "joo_jobnum = " & jdr("joo_jobnum")
                Dim jadr() As DataRow
                jadr = ds2.Tables("teams_jobs_identified").Select(strper2)
                ' The identified-job block is the last step in the loop, so skipping here only
                ' skips the pre-qual totals. The size and risk counts above are already added.
                If jadr.Count = 0 Then Continue For 'job was not subject to job identification
                ' Slot 12 holds value and slots 13 to 16 hold counts for jobs in
                ' teams_jobs_identified. With team 0 these slots stay 0.
                sumdata(l, 0, 12) = sumdata(l, 0, 12) + jdr("joo_approxval") 'pre-qual

                sumdata(l, 0, 13) = sumdata(l, 0, 13) + 1
                'will accumulate detail data within riskadjust and market section
                sumdata(l, 0, 13 + jdr("joo_sizeid")) = sumdata(l, 0, 13 + jdr("joo_sizeid")) + 1

                sumdata(l, j, 12) = sumdata(l, j, 12) + jdr("joo_approxval") 'pre-qual
                sumdata(l, j, 13) = sumdata(l, j, 13) + 1
                'will accumulate detail data within riskadjust and market section
                sumdata(l, j, 13 + jdr("joo_sizeid")) = sumdata(l, j, 13 + jdr("joo_sizeid")) + 1
            End If
        Next


        'adjust sector markets totals for market share ie sector market / total het market 
        'make use of nested for loops (market number within period)
        'l - period, j - market
        For l = 1 To LevelCount
            strper = "ad_per = " & l & " and ad_sect = 0 and ad_ohno = 0"
            adrs = p1.Tables("periodhistory").Select(strper)
            ' The summary row is the only row for the period with both ad_sect and ad_ohno at 0.
            adr = adrs(0) 'can only be one row
            ' Values are stored in whole millions. Math.Round uses round-half-to-even by default,
            ' so 12,600,000 becomes 13 and 2,500,000 becomes 2.
            adr.Item("ad_mrkval") = Math.Round(sumdata(l, 0, 1) / 1000000, 0)
            adr.Item("ad_mrknumjob") = sumdata(l, 0, 2)
            adr.Item("ad_mrknumjobl") = sumdata(l, 0, 3)
            adr.Item("ad_mrknumjobm") = sumdata(l, 0, 4)
            adr.Item("ad_mrknumjobs") = sumdata(l, 0, 5)
            adr.Item("ad_mrknumriskha") = sumdata(l, 0, 6)
            adr.Item("ad_mrknumriskma") = sumdata(l, 0, 7)
            adr.Item("ad_mrknumriskla") = sumdata(l, 0, 8)
            adr.Item("ad_mrknumriskhh") = sumdata(l, 0, 9)
            adr.Item("ad_mrknumriskmh") = sumdata(l, 0, 10)
            adr.Item("ad_mrknumrisklh") = sumdata(l, 0, 11)
            adr.Item("ad_mrkpreqval") = Math.Round(sumdata(l, 0, 12) / 1000000, 0)
            If Not sumdata(l, 0, 1) = 0 Then
                ' Pre-qual share is a whole percentage of the period's total market value. For
                ' example, 3,000,000 of 12,000,000 gives 25. When the market total is 0 the
                ' division is skipped and the row keeps its default of 0.
                adr.Item("ad_mrkpreqshare") = Math.Round((sumdata(l, 0, 12) / sumdata(l, 0, 1)) * 100)
            End If
            adr.Item("ad_mrkpreqnumjob") = sumdata(l, 0, 13)
            adr.Item("ad_mrkpreqnumjobl") = sumdata(l, 0, 14)
            adr.Item("ad_mrkpreqnumjobm") = sumdata(l, 0, 15)
            adr.Item("ad_mrkpreqnumjobs") = sumdata(l, 0, 16)

            For j = 1 To 5
                ' There is no ad_ohno filter here because overhead rows have ad_sect 0, so only
                ' the one sector row matches.
                strper = "ad_per = " & l & " and ad_sect = " & j
                adrs = p1.Tables("periodhistory").Select(strper)
                adr = adrs(0) 'can only be one row
                adr.Item("ad_mrkval") = Math.Round(sumdata(l, j, 1) / 1000000, 0)
                ' Sector share is taken against the whole period's market, so the five sector
                ' shares add up to about 100 apart from rounding.
                If Not sumdata(l, 0, 1) = 0 Then adr.Item("ad_mrkshare") = Math.Round((sumdata(l, j, 1) / sumdata(l, 0, 1)) * 100)
                adr.Item("ad_mrknumjob") = sumdata(l, j, 2)
                adr.Item("ad_mrknumjobl") = sumdata(l, j, 3)
                adr.Item("ad_mrknumjobm") = sumdata(l, j, 4)
                adr.Item("ad_mrknumjobs") = sumdata(l, j, 5)
                adr.Item("ad_mrknumriskha") = sumdata(l, j, 6)
                adr.Item("ad_mrknumriskma") = sumdata(l, j, 7)
                adr.Item("ad_mrknumriskla") = sumdata(l, j, 8)
                adr.Item("ad_mrknumriskhh") = sumdata(l, j, 9)
                adr.Item("ad_mrknumriskmh") = sumdata(l, j, 10)
                adr.Item("ad_mrknumrisklh") = sumdata(l, j, 11)
                adr.Item("ad_mrkpreqval") = Math.Round(sumdata(l, j, 12) / 1000000, 0)
                If Not sumdata(l, 0, 1) = 0 Then
                    ' The divisor here is also the whole market total, not the sector total.
                    ' Sector pre-qual shares therefore add up to the period's overall pre-qual
                    ' share rather than each being a share of its own sector.
                    adr.Item("ad_mrkpreqshare") = Math.Round((sumdata(l, j, 12) / sumdata(l, 0, 1)) * 100)
                End If
                adr.Item("ad_mrkpreqnumjob") = sumdata(l, j, 13)
                adr.Item("ad_mrkpreqnumjobl") = sumdata(l, j, 14)
                adr.Item("ad_mrkpreqnumjobm") = sumdata(l, j, 15)
                adr.Item("ad_mrkpreqnumjobs") = sumdata(l, j, 16)

            Next
        Next

        'Extract data for current team from teams status table (for turnover and overhead only data, all active projection periods)
        'Performed in 2 stages to optimise call to database 
        '1. pick up all relevant teams status data for given team - read from local dataset
        '2. pick up all relevant teams status overhead data join for given team - read from local dataset
        'to optimise code, 2 datatavbles are indexed with dr's and dc's
        'this avoids the need to locate parent rows which is time consuming
        'rows are also filled in row,column order to further speed processing


        If Not p2 = 0 Then 'operation does not apply in base state

            ' teams_status rows outside 1..LevelCount are ignored. A period without a status row
            ' keeps 0 turnover and 0 staff numbers.
            strper = "tsf_per >= " & 1 & " and " & "tsf_per <= " & LevelCount & " "
            Dim w2dr() As DataRow = ds2.Tables("teams_status").Select(strper, "tsf_per asc")

            For Each w3dr In w2dr

                strper = "ad_per = " & w3dr("tsf_per") & " and " & "ad_sect = 0 and " & "ad_ohno = 0"
                adrs = p1.Tables("periodhistory").Select(strper)
                adr = adrs(0) 'can only be one row

                ' Turnover is kept to one decimal place in millions, so 4,300,000 becomes 4.3.
                adr("ad_turnover") = Math.Round(w3dr("tsf_actval") / 1000000, 1)

                strper = "tsfo_per = " & w3dr("tsf_per") & " and " & "tsfo_ohno = 1"
                Dim w4dr2() As DataRow = ds2.Tables("teams_status_overheads").Select(strper)
                ' This block runs outside the Try. A period in teams_status with no overhead row
                ' for department 1 throws IndexOutOfRangeException here.
                Dim w4dr1 As DataRow = w4dr2(0)

                ' The summary row's marketing staff figure is taken from tsfo_ovhcompnumstaff of
                ' overhead department 1.
                adr("ad_ovhmrknumstaff") = w4dr1("tsfo_ovhcompnumstaff")

                'Pick up details for all sectors from teams_status_overheads 
                For j = 1 To 5
                    strper = "tsfo_per = " & w3dr("tsf_per") & " and " & "tsfo_sect = " & j
                    w4dr2 = ds2.Tables("teams_status_overheads").Select(strper)
                    ' Every sector 1 to 5 needs a teams_status_overheads row for the period,
                    ' otherwise the indexing fails. Only the first matching row is used.
                    w4dr1 = w4dr2(0)

                    strper = "ad_per = " & w3dr("tsf_per") & " and " & "ad_sect = " & j
                    adrs = p1.Tables("periodhistory").Select(strper)
                    adr = adrs(0)

                    adr("ad_secmrkeffort") = w4dr1("tsfo_secmrkeffort")
                    adr("ad_countrypreference") = w4dr1("tsfo_countrypreference")
                    adr("ad_jobsizepreference") = w4dr1("tsfo_jobsizepreference")
                Next

                'Pick up details for all non headop from teams_status_overheads 
                For j = 1 To 4
                    strper = "tsfo_per = " & w3dr("tsf_per") & " and " & "tsfo_ohno = " & j
                    w4dr2 = ds2.Tables("teams_status_overheads").Select(strper)
                    ' Overhead departments 1 to 4 likewise each need a row per period. Only the
                    ' first matching row is used.
                    w4dr1 = w4dr2(0)

                    strper = "ad_per = " & w3dr("tsf_per") & " and " & "ad_ohno = " & j
                    adrs = p1.Tables("periodhistory").Select(strper)
                    adr = adrs(0)

                    adr("ad_ovhcompnumstaff") = w4dr1("tsfo_ovhcompnumstaff")
                    adr("ad_ovhagennumstaff") = w4dr1("tsfo_ovhagennumstaff")
                Next

            Next

        End If


    End Sub

End Module
