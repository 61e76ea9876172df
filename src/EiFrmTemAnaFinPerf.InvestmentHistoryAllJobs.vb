Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    '*************************************************************************************************************************
    'functions and procedures
    '*************************************************************************************************************************

    Private Sub Extract_Investment_History_All_Jobs()
        'for all jobs
        'returns the data relating to the history of investments made in the capital
        Dim tAdapter2 As System.Data.OleDb.OleDbDataAdapter
        Dim tDs2 As New System.Data.DataSet
        Dim strSQL As String
        Dim First_Pass_In_Line_2 As Boolean
        Dim First_Pass_In_Line_3 As Boolean

        Dim Row_1A_1 As System.Data.DataRow
        Dim Row_1A As System.Data.DataRow
        Dim Row_2A As System.Data.DataRow
        Dim Row_2B As Object
        Dim Row_3A As System.Data.DataRow
        Dim Row_4A As System.Data.DataRow
        Dim Row_3B As System.Data.DataRow
        Dim Row_3C As System.Data.DataRow
        Dim Dep_Tab_1 As System.Data.DataTable
        Dim Dep_Col As System.Data.DataColumn

        Dim Investment_History_Select_Result_1() As System.Data.DataRow
        Dim Jobs_On_Offer_Select_Result_2() As System.Data.DataRow
        Dim Teams_Jobs_Identified_Select_Result_2() As System.Data.DataRow
        Dim T_P_A_Select_Result_3() As System.Data.DataRow
        Dim Ongoing_Jobs_Select_Result_4() As System.Data.DataRow

        ' Index 0 is unused: 1 is build cost, 2 risk cost and 3 job delay. Sum_Builds_Alloc is
        ' cleared per job and Sum_Builds_Inv per investment. Sum_Tot_Builds_Inv runs across the
        ' whole call.
        Dim Sum_Builds_Alloc(3) As Single
        Dim Sum_Builds_Inv(3) As Single

        Dim perc_reduce_per_yr As Single
        Dim affect_in_cost As Single
        Dim yrs_to_date_1 As Single

        'first get all the investment names that have affected this particular EMT.  This should be the list of interventions for
        'which information can be extracted.  We will locate which jobs this intervention affected.
        Dim Sum_Tot_Builds_Inv(3) As Single

        Try
            strSQL = "select inv.inv_name from teams_investments as ti, investments as inv" _
             & " where ti.tem_num = " & g_tem_num & " and inv.inv_num = ti.inv_num" _
             & " group by inv.inv_name"
            tAdapter2 = New System.Data.OleDb.OleDbDataAdapter(strSQL, Connection)
            tAdapter2.Fill(tDs2, "investments_used")
        Catch ex As Exception
            MsgBox("failed filling of datastore in EiFrmTemAnaFinPerf/Extract_Investment_History_All_Jobs")
            If tDs2.Tables("investments_used") Is Nothing Then tDs2.Tables.Add("investments_used")
        End Try

        ' create a data table to contain the values to present
        ' create the column names

        If m_analysis_data.Tables("investment_history_individual_by_job") IsNot Nothing Then
            ' Dropping the old table lets the data be rebuilt, because adding a table under a name
            ' already present would throw.
            m_analysis_data.Tables.Remove("investment_history_individual_by_job")
        End If
        Dep_Tab_1 = m_analysis_data.Tables.Add("investment_history_individual_by_job")
        'id of the investment.  index in the dataset
        Dep_Col = Dep_Tab_1.Columns.Add("inv_num", GetType(System.Int32))
        Dep_Col.DefaultValue = 0
        'name of the investment
        Dep_Col = Dep_Tab_1.Columns.Add("inv_name_disp", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'name of the job causing the reduction
        Dep_Col = Dep_Tab_1.Columns.Add("joo_jobnum", GetType(System.Int32))
        Dep_Col.DefaultValue = 0
        'name of the job causing the reduction
        Dep_Col = Dep_Tab_1.Columns.Add("joo_jobnum_disp", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'name of the status of the job causing the reduction
        Dep_Col = Dep_Tab_1.Columns.Add("ad_jobstatus", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'name of the country of the job causing the reduction
        Dep_Col = Dep_Tab_1.Columns.Add("ad_countryid", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'name of the sector of the job causing the reduction
        Dep_Col = Dep_Tab_1.Columns.Add("joo_sectdesc", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'financial periods
        Dep_Col = Dep_Tab_1.Columns.Add("ad_per", GetType(System.Int32))
        Dep_Col.DefaultValue = 0
        'financial periods
        Dep_Col = Dep_Tab_1.Columns.Add("ad_per_disp", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'reductions in allocated costs as a result of each investment
        Dep_Col = Dep_Tab_1.Columns.Add("ad_redinbuildcost", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'percentage reduction achieved by an investment in a planning year as percentage of Available builds in that year
        Dep_Col = Dep_Tab_1.Columns.Add("ad_perredinbuildcost", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'reductions in investment risk cost as a result of each investment
        Dep_Col = Dep_Tab_1.Columns.Add("ad_redinriskcost", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'percentage reduction achieved by an investment in a planning year as a percentage of investment required in that year
        Dep_Col = Dep_Tab_1.Columns.Add("ad_perredinriskcost", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'reductions in investment job delay cost as a result of each investment
        Dep_Col = Dep_Tab_1.Columns.Add("ad_redinjobdelay", GetType(System.String))
        Dep_Col.DefaultValue = ""
        'percentage reduction achieved by an investment in a planning year as a percentage of investment required in that year
        Dep_Col = Dep_Tab_1.Columns.Add("ad_perredinjobdelay", GetType(System.String))
        Dep_Col.DefaultValue = ""

        'first step is to obtain the investment names that have been used by this EMT

        For Each Row_1A In tDs2.Tables("investments_used").Rows
            'find the details of the investment

            Array.Clear(Sum_Builds_Inv, 0, Sum_Builds_Inv.Length)
            First_Pass_In_Line_2 = True
            ' Quotes are doubled so a name containing an apostrophe still makes a valid filter
            ' expression.
            strSQL = "inv_name = '" & Replace(Row_1A.Item("inv_name").ToString(), "'", "''") & "'"
            Investment_History_Select_Result_1 = m_dataset_db.Tables("investments").Select(strSQL)
            ' This expects each name from the query to exist in the cached investments table. An
            ' empty result throws on index 0.
            Row_2A = Investment_History_Select_Result_1(0)
            'obtain the ij of each job to which this job has contributed in the last T-p periods to t
            ' p is the planning horizon
            If tDs2.Tables("teams_period_affects_ij") IsNot Nothing Then
                ' Fill appends to a table that already exists, so the previous investment's job
                ' list is dropped first.
                tDs2.Tables.Remove("teams_period_affects_ij")
            End If

            ' An investment is stored as an affector of inv_num plus 100, so inv_num 7 is looked
            ' up as tpaf_affector 107. Grouping returns each affected job once.
            strSQL = "select joo_jobnum from teams_period_affects where tem_num = " & g_tem_num & " and " _
                & "tpaf_affector = " & (100 + Row_2A.Item("inv_num")) & " " _
                & "group by joo_jobnum"

            'investment comes in the dataset as inv_num
            'jobs which have been affected by this investment at some point
            tAdapter2 = New System.Data.OleDb.OleDbDataAdapter(strSQL, Connection)
            tAdapter2.Fill(tDs2, "teams_period_affects_ij")

            'for all jobs which have been affected by this investment 
            For Each Row_2B In tDs2.Tables("teams_period_affects_ij").Rows
                'find the job on offer
                strSQL = "joo_jobnum = " & Row_2B("joo_jobnum")
                Jobs_On_Offer_Select_Result_2 = m_dataset_db.Tables("jobs_on_offer").Select(strSQL)
                ' The job must exist in jobs_on_offer and teams_jobs_identified, and each affected
                ' period must exist in teams_ongoing_jobs. A missing row throws on index 0.
                Row_3A = Jobs_On_Offer_Select_Result_2(0)

                'need to obtain the status of the job from teams_jobs_identified
                Teams_Jobs_Identified_Select_Result_2 = _
                    m_dataset_db.Tables("teams_jobs_identified").Select(strSQL)

                Row_3C = Teams_Jobs_Identified_Select_Result_2(0)

                ' These are cleared here so each job subtotal counts only that job's own periods.
                Array.Clear(Sum_Builds_Alloc, 0, Sum_Builds_Alloc.Length)
                First_Pass_In_Line_3 = True

                ' This must use the same plus-100 offset as the job query, or the periods found
                ' here will not belong to the jobs listed.
                strSQL = "tpaf_affector = " & (100 + Row_2A("inv_num")) & " and " _
                    & "joo_jobnum = " & Row_2B("joo_jobnum") & " "
                T_P_A_Select_Result_3 = _
                    m_dataset_db.Tables("teams_period_affects").Select(strSQL, "tpaf_per asc")

                For Each Row_4A In T_P_A_Select_Result_3

                    'find the matching period in teams_jobs_ongoing - I want the opportunity+new costs.  = allocated costs
                    'also need the investment
                    strSQL = "joo_jobnum = " & Row_2B("joo_jobnum") & " and " _
                        & "toj_per = " & Row_4A.Item("tpaf_per")
                    Ongoing_Jobs_Select_Result_4 = _
                        m_dataset_db.Tables("teams_ongoing_jobs").Select(strSQL)
                    Row_3B = Ongoing_Jobs_Select_Result_4(0)

                    'direct result of an investment
                    Select Case Row_4A.Item("tpaf_what")
                        Case "EXPBLDCOST"
                            perc_reduce_per_yr = Math.Abs(Row_4A.Item("tpaf_change"))
                            ' tpaf_change is taken as a size only, so -5 and 5 both give 5
                            ' percent. With toj_expbldcost 20000 that is a reduction of 1000.
                            affect_in_cost = perc_reduce_per_yr / 100 * Row_3B.Item("toj_expbldcost")
                        Case "RISKCOST"
                            perc_reduce_per_yr = Math.Abs(Row_4A.Item("tpaf_change"))
                            affect_in_cost = perc_reduce_per_yr / 100 * Row_3B.Item("toj_riskcost")
                        Case "JOBDELAY"
                            ' The delay is first turned into an amount of the labour allocation.
                            ' toj_jobdelay 20 on toj_totlaballoc 30 gives 6.0, and a change of 10
                            ' then gives 0.6. Both steps round to one decimal, and Math.Round
                            ' rounds halves to even.
                            yrs_to_date_1 = Math.Round(Row_3B.Item("toj_jobdelay") / 100 * Row_3B.Item("toj_totlaballoc"), 1)
                            perc_reduce_per_yr = Math.Abs(Row_4A.Item("tpaf_change"))
                            affect_in_cost = Math.Round(perc_reduce_per_yr / 100 * yrs_to_date_1, 1)
                    End Select


                    ' Zero effects add no row and leave the first-row flags set, so names and job
                    ' details land on the first row that shows a value.
                    If Not affect_in_cost = 0 Then
                        'see if a record already exists in the table for this inv_num and this joo_jobnum and todate
                        strSQL = "inv_num = '" & Row_2A("inv_num") & "' and " _
                            & "joo_jobnum = " & Row_2B("joo_jobnum") & " and " _
                            & "ad_per = " & Row_4A.Item("tpaf_per")
                        Investment_History_Select_Result_1 = Dep_Tab_1.Select(strSQL)

                        If Investment_History_Select_Result_1.Count = 0 Then
                            Row_1A_1 = Dep_Tab_1.NewRow
                            Row_1A_1.Item("inv_num") = Row_2A("inv_num")
                            ' The investment name shows only on its first row, so the grid reads
                            ' as a group.
                            If First_Pass_In_Line_2 Then
                                Row_1A_1.Item("inv_name_disp") = Row_2A("inv_name")
                                First_Pass_In_Line_2 = False
                            End If

                            Row_1A_1.Item("joo_jobnum") = Row_2B("joo_jobnum")
                            ' Status, country and sector likewise appear only on the first row of
                            ' the job.
                            If First_Pass_In_Line_3 Then
                                Row_1A_1.Item("joo_jobnum_disp") = Row_2B("joo_jobnum")
                                Row_1A_1.Item("ad_jobstatus") = Row_3C("tji_statusdesc")
                                Row_1A_1.Item("ad_countryid") = Row_3A("cou_id")
                                Row_1A_1.Item("joo_sectdesc") = SectorStandards(Row_3A("joo_sect"), 1)
                            End If

                            Row_1A_1.Item("ad_per") = Row_4A.Item("tpaf_per")
                            ' Only real period rows get ad_per_disp. Subtotal and separator rows
                            ' keep the empty default and show no period.
                            Row_1A_1.Item("ad_per_disp") = Row_4A.Item("tpaf_per")
                            Dep_Tab_1.Rows.Add(Row_1A_1)
                        Else
                            Row_1A_1 = Investment_History_Select_Result_1(0)
                        End If
                        Select Case Row_4A.Item("tpaf_what")
                            Case "EXPBLDCOST"
                                ' Amounts are stored as display text, and "###,##0" rounds to
                                ' whole units, so 1234.6 shows as 1,235. The escaped percent sign
                                ' stops Format from multiplying by 100, so 5 shows as "5.00 %".
                                Row_1A_1.Item("ad_redinbuildcost") = Format((affect_in_cost), "###,##0")
                                Row_1A_1.Item("ad_perredinbuildcost") = Format((perc_reduce_per_yr), "##0.00 \%")
                                ' Each effect is added to three running sums: this investment,
                                ' this job and the grand total.
                                Sum_Builds_Inv(1) = Sum_Builds_Inv(1) + affect_in_cost
                                Sum_Builds_Alloc(1) = Sum_Builds_Alloc(1) + affect_in_cost
                                Sum_Tot_Builds_Inv(1) = Sum_Tot_Builds_Inv(1) + affect_in_cost
                            Case "RISKCOST"
                                Row_1A_1.Item("ad_redinriskcost") = Format((affect_in_cost), "###,##0")
                                Row_1A_1.Item("ad_perredinriskcost") = Format((perc_reduce_per_yr), "##0.00 \%")
                                Sum_Builds_Inv(2) = Sum_Builds_Inv(2) + affect_in_cost
                                Sum_Builds_Alloc(2) = Sum_Builds_Alloc(2) + affect_in_cost
                                Sum_Tot_Builds_Inv(2) = Sum_Tot_Builds_Inv(2) + affect_in_cost
                            Case "JOBDELAY"
                                Row_1A_1.Item("ad_redinjobdelay") = Format((affect_in_cost), "###,##0.0")
                                Row_1A_1.Item("ad_perredinjobdelay") = Format((perc_reduce_per_yr), "##0.00 \%")
                                Sum_Builds_Inv(3) = Sum_Builds_Inv(3) + affect_in_cost
                                Sum_Builds_Alloc(3) = Sum_Builds_Alloc(3) + affect_in_cost
                                Sum_Tot_Builds_Inv(3) = Sum_Tot_Builds_Inv(3) + affect_in_cost
                        End Select

                        ' The flag is cleared after the first nonzero effect, whether the row was
                        ' new or already existed.
                        First_Pass_In_Line_3 = False

                    End If


                Next
                ' in the case of more than one affect recognised on this job, had to add in case of tpaf_per = 0 and tpaf_per = toj_beyondplan
                'loop end = job has been affected by investment
                If Not (Sum_Builds_Alloc(1) = 0) Or Not (Sum_Builds_Alloc(2) = 0) Or Not (Sum_Builds_Alloc(3) = 0) Then
                    'put in row for accumulated investments affecting this job
                    Row_1A_1 = Dep_Tab_1.NewRow
                    ' A job whose effects were all zero gets no subtotal or separator row.
                    Row_1A_1.Item("inv_num") = Row_2A("inv_num")
                    Row_1A_1.Item("joo_jobnum") = Row_2B("joo_jobnum")
                    ' 9998 marks the subtotal row of one job and 9999 the blank row after it.
                    ' These codes must differ from every real tpaf_per, since ad_per is all that
                    ' tells these rows apart from period rows.
                    Row_1A_1.Item("ad_per") = 9998
                    If Not (Sum_Builds_Alloc(1) = 0) Then
                        Row_1A_1.Item("ad_redinbuildcost") = Format((Sum_Builds_Alloc(1)), "###,##0")
                    End If
                    If Not (Sum_Builds_Alloc(2) = 0) Then
                        Row_1A_1.Item("ad_redinriskcost") = Format((Sum_Builds_Alloc(2)), "###,##0")
                    End If
                    If Not (Sum_Builds_Alloc(3) = 0) Then
                        Row_1A_1.Item("ad_redinjobdelay") = Format((Sum_Builds_Alloc(3)), "###,##0.0")
                    End If
                    Dep_Tab_1.Rows.Add(Row_1A_1)

                    'put in a row to separate histories of different jobs
                    Row_1A_1 = Dep_Tab_1.NewRow
                    Row_1A_1.Item("inv_num") = Row_2A("inv_num")
                    Row_1A_1.Item("joo_jobnum") = Row_2B("joo_jobnum")
                    Row_1A_1.Item("ad_per") = 9999
                    Dep_Tab_1.Rows.Add(Row_1A_1)
                End If
                'next job affected by this investment
            Next

            'put in a totals row for this investment
            If Not (Sum_Builds_Inv(1) = 0) Or Not (Sum_Builds_Inv(2) = 0) Or Not (Sum_Builds_Inv(3) = 0) Then
                'put in row for accumulated investments affecting this job
                Row_1A_1 = Dep_Tab_1.NewRow
                ' Likewise, an investment with no nonzero effect gets no total rows.
                Row_1A_1.Item("inv_num") = Row_2A("inv_num")
                ' 9997 marks the total of the whole investment, followed by blank 9998 and 9999
                ' rows. joo_jobnum stays at its default of 0.
                Row_1A_1.Item("ad_per") = 9997
                If Not (Sum_Builds_Inv(1) = 0) Then
                    Row_1A_1.Item("ad_redinbuildcost") = Format((Sum_Builds_Inv(1)), "###,##0")
                End If
                If Not (Sum_Builds_Inv(2) = 0) Then
                    Row_1A_1.Item("ad_redinriskcost") = Format((Sum_Builds_Inv(2)), "###,##0")
                End If
                If Not (Sum_Builds_Inv(3) = 0) Then
                    Row_1A_1.Item("ad_redinjobdelay") = Format((Sum_Builds_Inv(3)), "###,##0.0")
                End If

                Dep_Tab_1.Rows.Add(Row_1A_1)

                'put in a row to separate histories of different jobs
                Row_1A_1 = Dep_Tab_1.NewRow
                Row_1A_1.Item("inv_num") = Row_2A("inv_num")
                Row_1A_1.Item("ad_per") = 9998
                Dep_Tab_1.Rows.Add(Row_1A_1)

                'put in a row to separate histories of different jobs
                Row_1A_1 = Dep_Tab_1.NewRow
                Row_1A_1.Item("inv_num") = Row_2A("inv_num")
                Row_1A_1.Item("ad_per") = 9999
                Dep_Tab_1.Rows.Add(Row_1A_1)
            End If
            'next investment used by this EMT
        Next
        'finished extract investment history of all

        'add a grand total line
        If Not (Sum_Tot_Builds_Inv(1) = 0) Or Not (Sum_Tot_Builds_Inv(2) = 0) Or Not (Sum_Tot_Builds_Inv(3) = 0) Then
            Row_1A_1 = Dep_Tab_1.NewRow
            ' The grand total uses inv_num 9999 with ad_per 9997, plus a blank 9998 row, so 9999
            ' must not be a real inv_num.
            Row_1A_1.Item("inv_num") = 9999
            Row_1A_1.Item("ad_per") = 9997
            If Not (Sum_Tot_Builds_Inv(1) = 0) Then
                Row_1A_1.Item("ad_redinbuildcost") = Format((Sum_Tot_Builds_Inv(1)), "###,##0")
            End If
            If Not (Sum_Tot_Builds_Inv(2) = 0) Then
                Row_1A_1.Item("ad_redinriskcost") = Format((Sum_Tot_Builds_Inv(2)), "###,##0")
            End If
            If Not (Sum_Tot_Builds_Inv(3) = 0) Then
                Row_1A_1.Item("ad_redinjobdelay") = Format((Sum_Tot_Builds_Inv(3)), "###,##0.0")
            End If

            Dep_Tab_1.Rows.Add(Row_1A_1)

            Row_1A_1 = Dep_Tab_1.NewRow
            Row_1A_1.Item("inv_num") = 9999
            Row_1A_1.Item("ad_per") = 9998
            Dep_Tab_1.Rows.Add(Row_1A_1)

        End If

    End Sub


End Class
