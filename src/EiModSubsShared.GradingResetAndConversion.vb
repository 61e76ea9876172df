' Three separate helpers used across the program. Grade_Performance turns a number into a
' descriptive phrase, using a rule table chosen by a code string and an option number.
' Reset_Decisions sets one team's decision rows for one period back to starting values, running
' SQL on the module's shared Connection. Text_To_Int_Conversion maps between short codes, integers
' and display text, and the caller chooses the direction. The grader always overwrites its ByRef
' output. The converter leaves its ByRef arguments as passed when no case matches.
Partial Module EiModSubsShared

    ''' <summary>
    ''' Builds the phrase in three steps: round p3 to two decimals, pick a rule table by p1 and then
    ''' p2, and find the first band that p3 falls in. Because p3 is ByVal, the rounding does not
    ''' change the caller's value.
    ''' </summary>
    Public Sub Grade_Performance( _
        ByVal p1 As String, _
        ByVal p2 As Integer, _
        ByVal p3 As Single, _
        ByRef p4 As String)

        'History
        'V1.0 first created (circa 1990)
        'V1.1 adapted for project management V2.6b (May 2006)

        'Purpose:
        'The purpose of this subroutine is to determine a word grade for a number, 
        'given specific criteria. Different criteria exists depending on what is to
        'be graded.

        'Inputs:
        'p1 (string) - For each p1 (i.e. thing to be graded) there is potentialy a different 
        'criteria. The codes graded are SHR, CLI, CON and PRJ.
        'p2 (integer) - This is an option. There may be more than one possible 
        'criteria for p1, so the use of this option allows a different magnitude
        'to be selected. 
        'p3 (single) - This is the input number to be graded 
        'Outputs:
        'p4 (string) - This is the output word which has been graded. An additional
        'descriptor may also be added depending on p1 and p2.

        Dim grade_word As String

        ' Rounding comes before every comparison, so it can change the band. Under CON, 0.204
        ' becomes 0.2 and grades "slightly" rather than "noticeably". Under CLI option 2, 0.004
        ' becomes 0 and grades "none".
        p3 = Math.Round(p3, 2) 'V2.3
        ' Cleared first so that a p1 or p2 with no matching case returns an empty string rather
        ' than the caller's earlier text.
        p4 = ""

        Select Case p1
            Case "SHR"
                Select Case p2
                    Case 1
                        ' Matches only the whole values 1 to 9. Any other p3, such as 4.5 or 10,
                        ' matches no case, so grade_word stays unassigned and p4 ends up as
                        ' Nothing.
                        Select Case p3
                            Case 1
                                grade_word = "unbelievably unhappy"
                            Case 2
                                grade_word = "extremely unhappy"
                            Case 3
                                grade_word = "very unhappy"
                            Case 4
                                grade_word = "unhappy"
                            Case 5
                                grade_word = "content"
                            Case 6
                                grade_word = "more than content"
                            Case 7
                                grade_word = "very pleased"
                            Case 8
                                grade_word = "extremely pleased"
                            Case 9
                                grade_word = "over the moon"
                        End Select
                        p4 = grade_word
                    Case 2
                        ' The scale is symmetric about 5, and the word gives only the distance
                        ' from 5. So 2 and 8 both give "significantly", 4 and 6 both give
                        ' "slightly", and 5 gives an empty word.
                        Select Case p3
                            Case 1
                                grade_word = "dramatically"
                            Case 2
                                grade_word = "significantly"
                            Case 3
                                grade_word = "noticeably"
                            Case 4
                                grade_word = "slightly"
                            Case 5
                                grade_word = ""
                            Case 6
                                grade_word = "slightly"
                            Case 7
                                grade_word = "noticeably"
                            Case 8
                                grade_word = "significantly"
                            Case 9
                                grade_word = "dramatically"
                        End Select
                        p4 = grade_word
                End Select
            Case "CLI"
                Select Case p2
                    Case 1 'V2.6b start
                        'In order to determine the grade type three things must be established:
                        '1) How good is the current score
                        '2) What is the magnitude of the change
                        '3) What type of change has taken place (performance improvement, performance deterioration)
                        Select Case p3
                            ' Case Is tests run top to bottom and the first true one wins, so each
                            ' band's lower bound is the previous test. For example, 15 fails < 10
                            ' and passes < 20, giving "fairly good". Any value of 60 or more falls
                            ' to "perfect".
                            Case Is < -20
                                grade_word = "extremely poor"
                            Case Is < -10
                                grade_word = "very poor"
                            Case Is < 0
                                grade_word = "poor"
                            Case Is < 10
                                grade_word = "satisfactory"
                            Case Is < 20
                                grade_word = "fairly good"
                            Case Is < 30
                                grade_word = "good"
                            Case Is < 40
                                grade_word = "very good"
                            Case Is < 50
                                grade_word = "extremely good"
                            Case Is < 60
                                grade_word = "excellent"
                            Case Else
                                grade_word = "perfect"
                        End Select
                        p4 = grade_word
                    Case 2
                        ' Size and direction are graded separately: the absolute value picks the
                        ' size word, then the sign adds a suffix. For -2.5 the size is
                        ' "reasonable" (above 1, at most 3), and the result is "reasonable
                        ' deterioration".
                        Select Case Math.Abs(p3)
                            Case Is <= 0
                                grade_word = "none"
                            Case Is <= 0.5
                                grade_word = "marginal"
                            Case Is <= 1
                                grade_word = "small"
                            Case Is <= 3
                                grade_word = "reasonable"
                            Case Is <= 6
                                grade_word = "noticeable"
                            Case Is <= 10
                                grade_word = "considerable"
                            Case Else
                                grade_word = "dramatic"
                        End Select
                        Select Case p3
                            Case Is < 0
                                grade_word = grade_word & " deterioration"
                            ' Zero adds no suffix, so a zero change reads just "none".
                            Case Is = 0
                            Case Else
                                grade_word = grade_word & " improvement"
                        End Select
                        p4 = grade_word
                End Select
            Case "CON"
                Select Case p2
                    Case 1
                        ' Same two-step pattern as CLI option 2, with narrower bands. For example,
                        ' 0.35 gives "noticeably increases" and -0.7 gives "dramatically reduces".
                        Select Case Math.Abs(p3)
                            Case Is <= 0
                                grade_word = "has no affect on"
                            Case Is <= 0.2F
                                grade_word = "slightly"
                            Case Is <= 0.4F
                                grade_word = "noticeably"
                            Case Is <= 0.6F
                                grade_word = "significantly"
                            Case Else
                                grade_word = "dramatically"
                        End Select
                        Select Case p3
                            Case Is < 0
                                grade_word = grade_word & " reduces"
                            ' Zero adds no verb, so a zero value reads just "has no affect on".
                            Case Is = 0
                            Case Else
                                grade_word = grade_word & " increases"
                        End Select
                        p4 = grade_word
                End Select
            Case "PRJ"
                Select Case p2 'V2.6b end
                    Case 1
                        ' Bands include their upper limit. So 5 gives "average", 5.01 gives "above
                        ' avg", anything over 8 gives "excellent", and anything up to 2, including
                        ' negatives, gives "dreadful".
                        Select Case p3
                            Case Is <= 2
                                grade_word = "dreadful"
                            Case Is <= 3
                                grade_word = "very poor"
                            Case Is <= 4
                                grade_word = "poor"
                            Case Is <= 5
                                grade_word = "average"
                            Case Is <= 6
                                grade_word = "above avg"
                            Case Is <= 7
                                grade_word = "good"
                            Case Is <= 8
                                grade_word = "very good"
                            Case Else
                                grade_word = "excellent"
                        End Select
                        p4 = grade_word
                    Case 2
                        ' Only the absolute size is graded here and no direction word is added. So
                        ' 0.5 and -0.5 both give "reasonable".
                        Select Case Math.Abs(p3)
                            Case Is <= 0
                                grade_word = "none"
                            Case Is <= 0.2F
                                grade_word = "marginal"
                            Case Is <= 0.4F
                                grade_word = "small"
                            Case Is <= 0.6F
                                grade_word = "reasonable"
                            Case Is <= 0.8F
                                grade_word = "noticeable"
                            Case Is <= 0.9
                                grade_word = "considerable"
                            Case Else
                                grade_word = "dramatic"
                        End Select
                        p4 = grade_word
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Resets team p1's decisions for period p2 back to their starting values. Each flag selects a
    ''' group of tables, and the groups run in the order p3, p4, p5, p6, P7. Every statement runs at
    ''' once on the shared Connection, which must already be open for ExecuteNonQuery and the
    ''' adapter to work. The team and period numbers are joined straight into the SQL text.
    ''' </summary>
    Public Sub Reset_Decisions(ByVal p1 As Integer, _
        ByVal p2 As Integer, _
        ByVal p3 As Boolean, _
        ByVal p4 As Boolean, _
        ByVal p5 As Boolean, _
        ByVal p6 As Boolean, _
        ByVal P7 As Boolean)

        'V1.0 first created 28/04/05
        'V1.1 added procedure for idle project managers 16/07/05 V2.6
        'V1.2 24/08/05 V2.8

        'Inputs:
        'p1 (integer) = team id
        'p2 (integer) = applicable period
        'p3 (boolean) = reset all teams_decisions_general and teams_decisions_investments fields to specific values
        'p4 (boolean) = reset all teams_decisions_overheads and teams_decisions_sectors fields to specific values
        'p5 (boolean) = reset all teams_decisions_risks and teams_decisions_procurement fields to specific values
        'p6 (boolean) = reset all teams_decisions_ongoing_jobs and teams_decisions_idle_project_manager_pool fields to specific values
        'P7 (boolean) = reset all decisions posted in the inbox. Specifically, this is project manager payoff for in-progress jobs, 
        '               personal project manager bonuses and ownlab/labour values

        'Process:
        'Based on the five boolean inputs, set decision values to specific values
        'in the relevant team's decision tables.

        'need to reset fields of the following tables
        'teams_decisions_general
        'teams_decisions_investments
        'teams_decisions_overheads
        'teams_decisions_ongoing_jobs
        'teams_decisions_procurement
        'teams_decisions_risks
        'teams_decisions_sectors
        'teams_decisions_idle_project_manager_pool

        Dim ds_temp As New DataSet
        Dim cb_temp As OleDb.OleDbCommandBuilder
        Dim da_temp As OleDb.OleDbDataAdapter
        Dim dr_current As DataRow
        Dim dr_new As DataRow
        ' One command object serves every statement; only its CommandText changes between calls.
        Dim cmd As New OleDb.OleDbCommand("", Connection)
        Dim sql_text As String
        Dim vi_cols As Integer
        Dim vi_i As Integer
        ' Receives the start rows picked out of the loaded pool table for copying.
        Dim vi_rowsidle() As DataRow

        ' General decisions: tdg_divpaid, tdg_inccapbse and tdg_redcapbse all go to zero for the
        ' team and period.
        If p3 = True Then
            sql_text = "update teams_decisions_general set" & _
            " tdg_divpaid = 0," & _
            "     tdg_inccapbse = 0," & _
            "     tdg_redcapbse = 0" & _
             " where tem_num = " & p1 & _
             " and tdg_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            ' Runs before the update below. Investment rows whose initial value is 0 are removed
            ' outright, and only the remaining rows have tdi_reqvalue reset to tdi_initialvalue.
            sql_text = "delete from teams_decisions_investments" & _
                " where tem_num = " & p1 & _
                " and tdi_per = " & p2 & _
                " and tdi_initialvalue = 0"
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            sql_text = "update teams_decisions_investments set" & _
                " tdi_incinvest = 0," & _
                "     tdi_redinvest = 0," & _
                "     tdi_reqvalue = tdi_initialvalue" & _
                 " where tem_num = " & p1 & _
                 " and tdi_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
        End If

        If p4 = True Then
            ' tdoh_reqcompnumstaff takes back its current value, while tdoh_reqagennumstaff goes
            ' to zero.
            sql_text = "update teams_decisions_overheads set" & _
                " tdoh_reqcompnumstaff = tdoh_curcompnumstaff," & _
                "     tdoh_reqagennumstaff = 0" & _
                 " where tem_num = " & p1 & _
                 " and tdoh_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            ' Each of the three sector statements copies one cur column into its matching req
            ' column, for the same team and period rows.
            sql_text = "update teams_decisions_sectors set" & _
                " tds_reqmaohsplit = tds_curmaohsplit" & _
                " where tem_num = " & p1 & _
                " and tds_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            sql_text = "update teams_decisions_sectors set" & _
                " tds_reqcountrypreference = tds_curcountrypreference" & _
                " where tem_num = " & p1 & _
                " and tds_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            sql_text = "update teams_decisions_sectors set" & _
                " tds_reqjobsizepreference = tds_curjobsizepreference" & _
                " where tem_num = " & p1 & _
                " and tds_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
        End If

        If p5 = True Then
            sql_text = "update teams_decisions_risks" & _
                " set tdr_contingency = 0" & _
                " where tem_num = " & p1 & _
                " and tdr_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            ' Clears the procurement decision: tdp_submitted becomes false, cod_num 0,
            ' tdp_reqcodname empty, and every oncost, markup and bid figure zero.
            sql_text = "update teams_decisions_procurement" & _
                " set tdp_submitted = false," & _
                "     cod_num = 0," & _
                "     tdp_reqcodname = ''," & _
                "     tdp_oncost = 0," & _
                "     tdp_oncostrisk = 0," & _
                "     tdp_oncostprjman = 0," & _
                "     tdp_markup = 0," & _
                "     tdp_bid = 0" & _
                " where tem_num = " & p1 & _
                " and tdp_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
        End If

        If p6 = True Then
            ' Rebuilds the idle pool for the period. Rows not flagged tdip_start are deleted, then
            ' each tdip_start row is copied back as a non-start row. Because the non-start rows
            ' are deleted first, calling this again does not pile up duplicate copies.
            sql_text = "delete from teams_decisions_idle_project_manager_pool" & _
                " where tem_num = " & p1 & _
                " and tdip_per = " & p2 & _
                " and (not tdip_start)"
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            'create adaptor object using the database connection
            sql_text = "select * from teams_decisions_idle_project_manager_pool" & _
                " where tem_num = " & p1
            ' Loads every period for the team, not just p2. The period and start filter is applied
            ' in memory below.
            da_temp = New OleDb.OleDbDataAdapter(sql_text, Connection)
            da_temp.Fill(ds_temp, "teams_decisions_idle_project_manager_pool")
            sql_text = "tdip_per = " & p2 & _
                " and tdip_start"
            ' DataTable.Select takes a filter expression, where tdip_start on its own tests the
            ' boolean column for true.
            vi_rowsidle = ds_temp.Tables("teams_decisions_idle_project_manager_pool").Select(sql_text)
            For Each dr_current In vi_rowsidle
                dr_new = ds_temp.Tables("teams_decisions_idle_project_manager_pool").NewRow
                ' Called before the copy loop. That loop then overwrites every column, so any
                ' value set here is replaced by the copied one.
                Initialise_Data_Row("teams_decisions_idle_project_manager_pool", dr_new)
                vi_cols = ds_temp.Tables("teams_decisions_idle_project_manager_pool").Columns.Count
                ' Columns are copied by position. The new row and the source row come from the
                ' same table, so their layouts match.
                For vi_i = 0 To vi_cols - 1
                    dr_new(vi_i) = dr_current(vi_i)
                Next vi_i
                ' The only difference from the source row: the copy is marked as a non-start row.
                dr_new("tdip_start") = False
                ds_temp.Tables("teams_decisions_idle_project_manager_pool").Rows.Add(dr_new)
            Next dr_current
            ' The command builder supplies the INSERT command the adapter needs. Update writes
            ' only the rows added in the loop, since no loaded row was changed.
            cb_temp = New OleDb.OleDbCommandBuilder(da_temp)
            da_temp.Update(ds_temp, "teams_decisions_idle_project_manager_pool")

            'reset project manager decisions
            sql_text = "update teams_decisions_ongoing_jobs set" & _
                " tdo_reqprdnum = tdo_curprdnum," & _
                "     tdo_reqprdname = tdo_curprdname," & _
                "     tdo_reqprdcountry = tdo_curprdcountry," & _
                "     tdo_newthisperiod = false,  " & _
                "  tdo_prjmanbonus = 0" & _
                 " where tem_num = " & p1 & _
                 " and tdo_per = " & p2
            ' Ongoing jobs copy tdo_curprdnum, tdo_curprdname and tdo_curprdcountry into their req
            ' columns. tdo_newthisperiod becomes false and tdo_prjmanbonus 0.
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
        End If
        ' P7 also zeroes tdo_prjmanbonus, the same field the p6 block clears, so either flag
        ' resets it.
        If P7 = True Then
            sql_text = "update teams_decisions_general set" & _
               " tdg_ilpayoff = 0" & _
                " where tem_num = " & p1 & _
                " and tdg_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
            ' Labour additions and releases are zeroed, and each allocation goes back to its start
            ' value. For example, tdo_ownlaballoc takes tdo_ownlabstart and tdo_totlaballoc takes
            ' tdo_totlabstart.
            sql_text = "update teams_decisions_ongoing_jobs set" & _
               " tdo_prjmanbonus = 0,  " & _
               "   tdo_ownlabti = 0," & _
               "     tdo_ownlabnew = 0," & _
               "     tdo_ownlabto = 0," & _
               "     tdo_ownlabpay = 0," & _
               "     tdo_ownlaballoc = tdo_ownlabstart," & _
               "     tdo_sublabadd = 0," & _
               "     tdo_sublabrel = 0," & _
               "     tdo_sublaballoc = tdo_sublabstart," & _
               "     tdo_totlaballoc = tdo_totlabstart" & _
                " where tem_num = " & p1 & _
                " and tdo_per = " & p2
            cmd.CommandText = sql_text
            cmd.ExecuteNonQuery()
        End If

    End Sub


    ''' <summary>
    ''' p3 picks the direction: 0 reads p1 and sets p2, 1 reads p2 and sets p1, and 2 replaces the
    ''' code in p1 with longer text. Each parameter name supports only some directions. An
    ''' unsupported direction, an unknown p4 or an unmatched value leaves p1 and p2 exactly as the
    ''' caller passed them.
    ''' </summary>
    Public Sub Text_To_Int_Conversion(ByRef p1 As String, ByRef p2 As Integer, ByVal p3 As Integer, ByVal p4 As String)
        'version 1: converts a text variable to an integer variable
        'or converts the integer variable to the required text formats.

        'V1.0 base code (24 August 2005)
        'V1.1 Added grudge periods [14Oct2005]
        'V1.2 Added MCR Category [16Oct2005]
        'V1.3 Amended JOB SECTOR text-conversion [28/02/06]
        'V1.4 Amended INV RATING conversion text [02/09/17]
        'V1.5 Amended PERIOD_STATUS_SHORT conversion text [02/09/17]

        'Inputs:
        'p1 (string) - Data in text format.
        'p2 (integer) - Data in integer format. 
        'p3 (integer) - Indicator of which input variable (p1 or p2) requires conversion (P1 -> p2 = 0, P2 -> p1 =1)
        'p4 (string) - Name of the parameter that needs to be converted.

        'Process:
        'Based on the value of p3, convert the data stored in the approrpriate 
        'variable and store the output in the remaining variable.
        'Note that the remaining variable may require initialization.

        'Outputs:
        'p1 (string) - Data in text format.
        'p2 (integer) - Data in integer format.

        Select Case p4
            ' Text to integer only: the six phrases map to 1 to 6 in the order listed.
            Case "INV_RATING"
                Select Case p3
                    Case 0 'convert text to integer
                        Select Case p1
                            Case "Amazingly successful"
                                p2 = 1
                            Case "Highly successful"
                                p2 = 2
                            Case "Quite successful"
                                p2 = 3
                            Case "Up and Down"
                                p2 = 4
                            Case "In decline"
                                p2 = 5
                            Case "Sharp decline"
                                p2 = 6
                        End Select
                End Select
            Case "PERIOD_STATUS_SHORT"
                Select Case p3
                    Case 1
                        Select Case p2
                            ' Compared against g_lengthhist first, then g_ctly. Say g_lengthhist
                            ' is 3 and g_ctly is 6: period 2 gives "Hist", 5 gives "Early" and 7
                            ' gives "Later". If g_ctly is not above g_lengthhist, "Early" cannot
                            ' occur.
                            Case Is <= g_lengthhist
                                p1 = "Hist"
                            Case Is <= g_ctly
                                p1 = "Early"
                            Case Else
                                p1 = "Later"
                        End Select
                End Select
            Case "PERIOD_STATUS_LONG"
                Select Case p3
                    Case 1
                        Select Case p2
                            ' Same bands and order as PERIOD_STATUS_SHORT, with longer words.
                            Case Is <= g_lengthhist
                                p1 = "History"
                            Case Is <= g_ctly
                                p1 = "Early Years"
                            Case Else
                                p1 = "Later Years"
                        End Select
                End Select
            ' Three forms of one status. E, O and L map to 1, 0 and -1. Any integer maps back by
            ' its sign, so 5 gives "E" and -3 gives "L". Option 2 expands the letter in place.
            Case "COMPLETION_STATUS"
                Select Case p3
                    Case 0 'convert text to int
                        Select Case p1
                            Case "E"
                                p2 = 1
                            Case "O"
                                p2 = 0
                            Case "L"
                                p2 = -1
                        End Select
                    Case 1
                        Select Case p2
                            Case Is < 0
                                p1 = "L"
                            Case Is = 0
                                p1 = "O"
                            Case Is > 0
                                p1 = "E"
                        End Select
                    Case 2
                        ' p1 is both input and output here. Passing text that is already expanded,
                        ' such as "Late", matches no case and leaves it unchanged.
                        Select Case p1
                            Case "E"
                                p1 = "Early"
                            Case "O"
                                p1 = "On Time"
                            Case "L"
                                p1 = "Late"
                        End Select
                End Select
            Case "REASON_FOR_JOB_LOSS"
                Select Case p3
                    ' Text to integer only: the eight codes map to 1 to 8 in the order listed, and
                    ' any other code leaves p2 as passed.
                    Case 0 'convert text to int
                        Select Case p1
                            Case "TMCC"
                                p2 = 1
                            Case "CAPB"
                                p2 = 2
                            Case "CEXP"
                                p2 = 3
                            Case "CBIM"
                                p2 = 4
                            Case "CRTB"
                                p2 = 5
                            Case "CRCR"
                                p2 = 6
                            Case "BTL"
                                p2 = 7
                            Case "BTH"
                                p2 = 8
                        End Select
                End Select
            Case "JOB_STATUS"
                Select Case p3
                    ' Only option 2 exists: the status code in p1 is replaced by its display
                    ' phrase.
                    Case 2
                        Select Case p1
                            Case "PROCUREMENT"
                                p1 = "At the procurement stage"
                            Case "NO_ATTEMPT_TO_PROCURE"
                                p1 = "No attempt made to procure"
                            Case "PROCUREMENT_UNSUCCESSFUL"
                                p1 = "Procurement unsuccessful"
                            Case "IN_PROGRESS"
                                p1 = "In progress"
                            Case "COMPLETED"
                                p1 = "Completed"
                        End Select
                End Select
            Case "JOB_SECTOR" 'V1.3
                Select Case p3
                    Case 1
                        ' Integers 1 to 5 give a three-character sector code; any other integer
                        ' leaves p1 unchanged.
                        Select Case p2
                            Case 1
                                p1 = "IND"
                            Case 2
                                p1 = "B&C"
                            Case 3
                                p1 = "TRA"
                            Case 4
                                p1 = "ENE"
                            Case 5
                                p1 = "W&S"
                        End Select
                End Select
            Case "GRUDGE_PERIODS" 'V1.1
                Select Case p3
                    Case 1
                        ' Case Else catches every value other than 0, 1 and 2. So 3, 10 and also
                        ' negative numbers all give "a bitter".
                        Select Case p2
                            Case 0
                                p1 = "no"
                            Case 1
                                p1 = "a slight"
                            Case 2
                                p1 = "quite a"
                            Case Else
                                p1 = "a bitter"
                        End Select
                End Select
            ' The only parameter with all three directions. Options 0 and 1 are inverses of each
            ' other, so "FIN" gives 1 and 1 gives "FIN" back. Option 2 expands the code.
            Case "MCR_CATEGORY"
                Select Case p3
                    Case 0
                        Select Case p1
                            Case "FIN"
                                p2 = 1
                            Case "OVH"
                                p2 = 2
                            Case "PRO"
                                p2 = 3
                            Case "JOB"
                                p2 = 4
                        End Select
                    Case 1
                        Select Case p2
                            Case 1
                                p1 = "FIN"
                            Case 2
                                p1 = "OVH"
                            Case 3
                                p1 = "PRO"
                            Case 4
                                p1 = "JOB"
                        End Select
                    Case 2
                        Select Case p1
                            Case "FIN"
                                p1 = "FINANCIAL"
                            Case "OVH"
                                p1 = "OVERHEADS"
                            Case "PRO"
                                p1 = "PROCUREMENT"
                            Case "JOB"
                                p1 = "JOB PROGRESSION"
                        End Select
                End Select
        End Select
    End Sub

End Module
