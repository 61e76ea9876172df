' Builds two display tables of a team's investment results inside the shared m_analysis_data
' dataset, using rows read for g_tem_num over Connection. Each routine first fills a local DataSet
' through OleDb adapters. It then drops any existing table of the same name from m_analysis_data,
' recreates it, and adds rows whose figures are already formatted as text. The summary routine
' gives one row per period, with counts, sums and percentages of the period's job cost. The
' history routine gives each investment's periods, then marker rows and a final overall row; it
' also needs the "investments" table in m_dataset_db. If a fill fails, the routine shows a message
' and exits before the removal, so the previous report table stays in place.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

#Region "Member Variables"
    ' ReSharper disable InconsistentNaming
    ' ReSharper restore InconsistentNaming
#End Region

#Region " Reports Routine "

    ''' <summary>
    ''' Builds "investment_summary" with one row per teams_status period of the team, totalling the
    ''' investments whose ti_per equals that period.
    ''' </summary>
    Private Sub Extract_Investment_Summary()

        ' to obtain the values for summarised investment performance
        '------------------------------------------------------------

        Dim loc_dataset_temp As New DataSet
        Dim loc_ra_temp As OleDbDataAdapter
        Dim loc_sql As String
        Dim loc_da As OleDbDataAdapter
        Dim loc_table As DataTable
        Dim loc_column As DataColumn
        Dim loc_row As DataRow
        Dim loc_ti_row_arr() As DataRow
        Dim loc_ti_row As DataRow
        Dim loc_tsf_row As DataRow
        Dim loc_investment_total() As Single
        Dim loc_percentage As Single


        ' Gives indexes 0 to 10; indexes 1 to 7 hold the per-period totals named at the
        ' accumulation lines below.
        ReDim loc_investment_total(10)

        Try
            ' The ? placeholder is positional under OleDb, so the parameter name is ignored and
            ' only the order of AddWithValue calls matters. Period 0 is excluded, and the order by
            ' tsf_per makes report rows come out in period order.
            loc_sql = "Select tsf.*, per.per_status, per.per_yearqtr " & _
                    "from teams_status as tsf, period as per " & _
                    "where tem_num = ? " & _
                    "and tsf.tsf_per > 0 " & _
                    "and per.per_per = tsf.tsf_per " & _
                    "order by tsf.tsf_per"
            loc_da = New OleDbDataAdapter(loc_sql, Connection)
            loc_da.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            loc_da.Fill(loc_dataset_temp, "teams_status")

            ' Only investments with a nonzero requested value are loaded, so the counts and sums
            ' in the summary ignore periods where nothing was requested.
            loc_sql = "Select * from teams_investments " & _
                        "where tem_num = ? " & _
                        "and ti_reqvalue <> 0 " & _
                        "order by ti_per, inv_num"
            loc_ra_temp = New OleDbDataAdapter(loc_sql, Connection)
            loc_ra_temp.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            loc_ra_temp.Fill(loc_dataset_temp, "teams_investments")

        Catch Ex As Exception
            ' A failed fill is reported in a message box, and the routine stops there.
            MsgBox("failed filling of datastore in EiFrmTemAnaFinPerf/Extract_Investment_Summary")
            Exit Sub
        End Try

        ' Tables.Add with a name already in the collection throws, so the old report table must be
        ' removed before it is rebuilt.
        If Not m_analysis_data.Tables("investment_summary") Is Nothing Then m_analysis_data.Tables.Remove("investment_summary")

        loc_table = m_analysis_data.Tables.Add("investment_summary")

        ' Apart from the first three, the columns hold text already formatted for display, so
        ' later code cannot sum or sort them as numbers.
        loc_column = loc_table.Columns.Add("tsf_per", Type.GetType("System.Int32"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("per_status", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("per_yearqtr", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_numinvmade", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_numceasetrading", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_amountinvested", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_returnvalue", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_jobcost", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_returnperjobcost", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_buildcostreduction", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_bcredperjobcost", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_riskcostreduction", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_rcredperjobcost", Type.GetType("System.String"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_delayreduction", Type.GetType("System.String"))
        loc_column.DefaultValue = 0

        '   now fill the table.
        ' first fill the table with all the periods with teams status
        For Each loc_tsf_row In loc_dataset_temp.Tables("teams_status").Rows
            ' re-initialise total for each period
            Array.Clear(loc_investment_total, 0, loc_investment_total.Length)

            ' A row is added for every teams_status period even when it has no investments; those
            ' periods show zero counts, zero sums and 0.00 % figures.
            loc_row = loc_table.NewRow
            loc_row("tsf_per") = loc_tsf_row("tsf_per")
            loc_row("per_status") = loc_tsf_row("per_status")
            loc_row("per_yearqtr") = loc_tsf_row("per_yearqtr")

            ' now obtain all investments relating to this period;
            loc_sql = "ti_per = " & loc_tsf_row("tsf_per")
            ' The filter is built by concatenating the period number, and the matching rows come
            ' back sorted by inv_num.
            loc_ti_row_arr = loc_dataset_temp.Tables("teams_investments").Select(loc_sql, "inv_num asc")

            For Each loc_ti_row In loc_ti_row_arr
                loc_investment_total(1) = loc_investment_total(1) + 1           ' # investments made
                If loc_ti_row("ti_goesbust") Then
                    loc_investment_total(2) = loc_investment_total(2) + 1       ' # investments that went bust (ceased to trade)
                End If
                ' These additions are late-bound between the Single total and the row's Object
                ' value, so the result is kept at Single precision.
                loc_investment_total(3) = loc_investment_total(3) + loc_ti_row("ti_reqvalue")       ' amount invested
                loc_investment_total(4) = loc_investment_total(4) + loc_ti_row("ti_retvalue")       ' return in $ on $ invested
                loc_investment_total(5) = loc_investment_total(5) + loc_ti_row("ti_redinbuildcost") ' reduction in build cost
                loc_investment_total(6) = loc_investment_total(6) + loc_ti_row("ti_redinriskcost")  ' reduction in risk cost
                loc_investment_total(7) = loc_investment_total(7) + loc_ti_row("ti_redinjobdelay")  ' reduction in job delay.
            Next

            '   store the total figures on the table
            loc_row("ad_numinvmade") = Format(loc_investment_total(1), "##0")
            loc_row("ad_numceasetrading") = Format(loc_investment_total(2), "##0")
            ' "###,##0" groups thousands and drops decimals, rounding the value, so 12345.6 is
            ' shown as "12,346".
            loc_row("ad_amountinvested") = Format(loc_investment_total(3), "###,##0")
            loc_row("ad_returnvalue") = Format(loc_investment_total(4), "###,##0")
            loc_row("ad_jobcost") = Format(loc_tsf_row("tsf_jobcost"), "###,##0")
            loc_percentage = 0
            ' A zero job cost would make the division give Infinity or NaN, so the percentage
            ' stays 0 instead. For example, a return of 4,500 against a job cost of 90,000 gives
            ' 4500 / 90000 * 100 = 5, shown as "5.00 %".
            If loc_tsf_row("tsf_jobcost") <> 0 Then
                loc_percentage = loc_investment_total(4) / loc_tsf_row("tsf_jobcost") * 100
            End If
            ' The backslash escapes the percent sign so that Format prints it as a literal and
            ' does not multiply the value by 100 again.
            loc_row("ad_returnperjobcost") = Format(loc_percentage, "##0.00 \%")

            loc_row("ad_buildcostreduction") = Format(loc_investment_total(5), "###,##0")
            loc_percentage = 0
            If loc_tsf_row("tsf_jobcost") <> 0 Then
                loc_percentage = loc_investment_total(5) / loc_tsf_row("tsf_jobcost") * 100
            End If
            loc_row("ad_bcredperjobcost") = Format(loc_percentage, "##0.00 \%")

            loc_row("ad_riskcostreduction") = Format(loc_investment_total(6), "###,##0")
            loc_percentage = 0
            If loc_tsf_row("tsf_jobcost") <> 0 Then
                loc_percentage = loc_investment_total(6) / loc_tsf_row("tsf_jobcost") * 100
            End If
            loc_row("ad_rcredperjobcost") = Format(loc_percentage, "##0.00 \%")

            ' Delay reduction keeps one decimal, unlike the money columns.
            loc_row("ad_delayreduction") = Format(loc_investment_total(7), "##0.0")

            loc_table.Rows.Add(loc_row)
        Next

    End Sub

    ''' <summary>
    ''' Builds "investment_history_individual_by_period". Each investment the team used gets a block
    ''' of rows, one per period, followed by rows with ad_per 9996 to 9999 (blank, averages, blank,
    ''' blank). A final pair of rows with inv_num 9998 and 9999 carries the overall averages.
    ''' </summary>
    Private Sub Extract_Investment_History_All_Periods()

        ' to obtain the values for investment history for each investment in turn across all periods.
        '-------------------------------------------------------------------------------------------

        Dim loc_ds As New DataSet
        Dim loc_ra As OleDbDataAdapter
        Dim loc_ra_ti As OleDbDataAdapter
        Dim loc_sql As String
        Dim loc_show_inv_name As Boolean
        Dim loc_table As DataTable
        Dim loc_column As DataColumn
        Dim loc_row As DataRow
        ' Index 1 counts periods with a nonzero request, 2 sums the amount invested, 3 the return,
        ' 4 the build cost reduction, 5 the risk cost reduction and 6 the delay reduction. The
        ' slot meanings differ from those in the summary routine.
        Dim loc_investment_total() As Single       ' to keep totals for periods for this investment
        ' Uses the same slot layout as loc_investment_total, but it is never cleared, so it
        ' accumulates across every investment in the loop.
        Dim loc_investment_total_all_investments() As Single           ' to keep total for all periods & all investments
        Dim loc_percentage As Single        ' for use in calculations
        Dim loc_average_invested As Single
        Dim loc_average_return As Single
        Dim loc_investment_row() As DataRow
        Dim loc_investment_row_total() As DataRow
        Dim loc_i2_row As DataRow
        Dim loc_inv_row As DataRow
        Dim loc_used_row As DataRow

        Try
            ' The group by yields each investment name once, even if the team holds it in several
            ' periods.
            loc_sql = "select inv.inv_name from teams_investments as ti, " & _
                    "investments as inv " & _
                    "where ti.tem_num = ? " & _
                    "and inv.inv_num = ti.inv_num " & _
                    "group by inv.inv_name"
            loc_ra = New OleDbDataAdapter(loc_sql, Connection)
            loc_ra.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            loc_ra.Fill(loc_ds, "investments_used")

            ' Unlike the summary query, this loads rows with a zero requested value too, so such
            ' periods still appear in the history.
            loc_sql = "select * from teams_investments " & _
                    "where tem_num = ?"
            loc_ra_ti = New OleDbDataAdapter(loc_sql, Connection)
            loc_ra_ti.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            loc_ra_ti.Fill(loc_ds, "teams_investments")

        Catch Ex As Exception
            MsgBox("failed filling of datastore in EiFrmTemAnaFinPerf/Extract_Investment_History_All_Periods")
            Exit Sub
        End Try

        ReDim loc_investment_total(6)
        ReDim loc_investment_total_all_investments(6)

        '   if we have removed any temporary reports for investment data this will be kept in data student
        '   and needs to be removed before a new one is created (to avoid error)
        If Not m_analysis_data.Tables("investment_history_individual_by_period") Is Nothing Then m_analysis_data.Tables.Remove("investment_history_individual_by_period")

        loc_table = m_analysis_data.Tables.Add("investment_history_individual_by_period")

        '   create the columns necessary for the table
        loc_column = loc_table.Columns.Add("inv_num", Type.GetType("System.Int32"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("inv_name_disp", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_per", Type.GetType("System.Int32"))
        loc_column.DefaultValue = 0
        loc_column = loc_table.Columns.Add("ad_per_disp", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_initialvalue", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_incinvest", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_redinvest", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_reqvalue", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_goesbust", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_bustvalue", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_return", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_retvalue", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_finalvalue", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_redinbuildcost", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_redinriskcost", Type.GetType("System.String"))
        loc_column.DefaultValue = ""
        loc_column = loc_table.Columns.Add("ad_redinjobdelay", Type.GetType("System.String"))
        loc_column.DefaultValue = ""

        '   now fill the table.
        For Each loc_used_row In loc_ds.Tables("investments_used").Rows
            loc_show_inv_name = True                        'this is to initialise the value to get the investment name on the first loop
            ' now obtain the investment record and its rows for all periods;
            loc_sql = "inv_name = '" & Replace(loc_used_row("inv_name").ToString(), "'", "''") & "'"
            ' The name must exist in m_dataset_db's "investments" table, because the first match
            ' supplies the inv_num used to find the team's rows. Doubling the single quotes above
            ' keeps names containing an apostrophe valid inside the filter literal.
            loc_investment_row = m_dataset_db.Tables("investments").Select(loc_sql)
            loc_inv_row = loc_investment_row(0)
            loc_sql = "inv_num = " & loc_inv_row("inv_num")
            ' Rows are taken in ascending period order, so each block lists periods
            ' chronologically.
            loc_investment_row_total = loc_ds.Tables("teams_investments").Select(loc_sql, "ti_per asc")

            ' set totals for each investment to zero before summing for each period
            Array.Clear(loc_investment_total, 0, loc_investment_total.Length)
            ' now get the values for each period in turn for each investment.
            For Each loc_i2_row In loc_investment_row_total
                loc_row = loc_table.NewRow
                loc_row("inv_num") = loc_inv_row("inv_num")
                loc_row("ad_per") = loc_i2_row("ti_per")
                ' The display column gets the same period number, stored as text.
                loc_row("ad_per_disp") = loc_i2_row("ti_per")
                ' The name is written only on the block's first row, so it appears once at the top
                ' of each investment's block.
                If loc_show_inv_name = True Then
                    loc_row("inv_name_disp") = loc_inv_row("inv_name")
                End If
                loc_row("ad_initialvalue") = Format(loc_i2_row("ti_initialvalue"), "###,##0")
                loc_row("ad_incinvest") = Format(loc_i2_row("ti_incinvest"), "###,##0")
                loc_row("ad_redinvest") = Format(loc_i2_row("ti_redinvest"), "###,##0")
                loc_row("ad_reqvalue") = Format(loc_i2_row("ti_reqvalue"), "###,##0")
                ' Only periods with a nonzero request are counted, while the amount is summed over
                ' all rows; zero requests add nothing to the sum but would lower the averages if
                ' they were counted.
                If loc_i2_row("ti_reqvalue") <> 0 Then
                    loc_investment_total(1) = loc_investment_total(1) + 1           ' # investments made
                    loc_investment_total_all_investments(1) = loc_investment_total_all_investments(1) + 1
                End If
                loc_investment_total(2) = loc_investment_total(2) + loc_i2_row("ti_reqvalue")       ' amount invested
                loc_investment_total_all_investments(2) = loc_investment_total_all_investments(2) + loc_i2_row("ti_reqvalue")

                ' The default is "No"; ad_bustvalue keeps its empty default unless the investment
                ' went bust in that period.
                loc_row("ad_goesbust") = "No"
                If loc_i2_row("ti_goesbust") Then
                    loc_row("ad_goesbust") = "Yes"
                    loc_row("ad_bustvalue") = Format(loc_i2_row("ti_bustvalue"), "###,##0")
                End If
                ' ti_return is already a percentage, and the escaped % prints a literal sign
                ' without scaling the value.
                loc_row("ad_return") = Format(loc_i2_row("ti_return"), "###,##0.00 \%")
                loc_row("ad_retvalue") = Format(loc_i2_row("ti_retvalue"), "###,##0")
                loc_investment_total(3) = loc_investment_total(3) + loc_i2_row("ti_retvalue")       ' return in $ on $ invested
                loc_investment_total_all_investments(3) = loc_investment_total_all_investments(3) + loc_i2_row("ti_retvalue")
                loc_row("ad_finalvalue") = Format(loc_i2_row("ti_finalvalue"), "###,##0")
                loc_row("ad_redinbuildcost") = Format(loc_i2_row("ti_redinbuildcost"), "###,##0")
                loc_investment_total(4) = loc_investment_total(4) + loc_i2_row("ti_redinbuildcost") ' reduction in build cost
                loc_investment_total_all_investments(4) = loc_investment_total_all_investments(4) + loc_i2_row("ti_redinbuildcost")
                loc_row("ad_redinriskcost") = Format(loc_i2_row("ti_redinriskcost"), "###,##0")
                loc_investment_total(5) = loc_investment_total(5) + loc_i2_row("ti_redinriskcost") ' reduction in risk cost
                loc_investment_total_all_investments(5) = loc_investment_total_all_investments(5) + loc_i2_row("ti_redinriskcost")
                loc_row("ad_redinjobdelay") = Format(loc_i2_row("ti_redinjobdelay"), "###,##0.0")
                loc_investment_total(6) = loc_investment_total(6) + loc_i2_row("ti_redinjobdelay")  ' reduction in job delay.
                loc_investment_total_all_investments(6) = loc_investment_total_all_investments(6) + loc_i2_row("ti_redinjobdelay")

                loc_table.Rows.Add(loc_row)
                '   blank out changes not required after first row.
                loc_show_inv_name = False
            Next
            ' add row for total
            loc_row = loc_table.NewRow
            loc_row("inv_num") = loc_inv_row("inv_num")
            ' 9996 to 9999 are marker period values placed after the real periods of the
            ' investment; this row carries only inv_num and ad_per, so it shows as a blank line.
            loc_row("ad_per") = 9996
            loc_table.Rows.Add(loc_row)
            ' add row for average
            loc_row = loc_table.NewRow
            loc_row("inv_num") = loc_inv_row("inv_num")
            ' This row holds averages per counted period, labelled "TOTALS" in the ad_redinvest
            ' column. The three reduction columns below are plain totals, not averages.
            loc_row("ad_per") = 9997
            loc_row("ad_redinvest") = "TOTALS"

            If loc_investment_total(1) <> 0 Then
                ' Math.Round with no digits rounds halves to the nearest even number, so 2.5
                ' becomes 2. For example, 30,000 invested over 3 counted periods gives 10,000, and
                ' a return of 4,500 gives an average of 1,500.
                loc_average_invested = Math.Round(loc_investment_total(2) / loc_investment_total(1))
                loc_row("ad_reqvalue") = Format(loc_average_invested, "###,##0")
                loc_average_return = Math.Round(loc_investment_total(3) / loc_investment_total(1))
                loc_row("ad_retvalue") = Format(loc_average_return, "###,##0")

                If loc_average_invested <> 0 Then
                    ' The percentage is rounded to one decimal, then shown with two, so the second
                    ' decimal is always 0. Continuing the example, 1,500 / 10,000 * 100 gives
                    ' 15.0, shown as "15.00 %".
                    loc_percentage = Math.Round(loc_average_return / loc_average_invested * 100, 1)
                    loc_row("ad_return") = Format(loc_percentage, "###,##0.00 \%")
                End If
            End If
            loc_row("ad_redinbuildcost") = Format(loc_investment_total(4), "###,##0")
            loc_row("ad_redinriskcost") = Format(loc_investment_total(5), "###,##0")
            loc_row("ad_redinjobdelay") = Format(loc_investment_total(6), "###,##0.0")
            loc_table.Rows.Add(loc_row)

            '   create row for next investment 
            loc_row = loc_table.NewRow
            loc_row("inv_num") = loc_inv_row("inv_num")
            ' Rows 9998 and 9999 carry no figures and serve as spacing before the next
            ' investment's block.
            loc_row("ad_per") = 9998
            ' blank out lines
            loc_table.Rows.Add(loc_row)

            loc_row = loc_table.NewRow
            loc_row("inv_num") = loc_inv_row("inv_num")
            loc_row("ad_per") = 9999
            loc_table.Rows.Add(loc_row)

        Next

        '   now do the total and average for this criteria:
        '----------------------------------------------
        loc_row = loc_table.NewRow
        ' The overall row is keyed by inv_num 9998 and keeps the default ad_per of 0, so it is
        ' grouped apart from the real investments' blocks rather than inside one.
        loc_row("inv_num") = 9998
        loc_row("ad_redinvest") = "OVERALL"
        ' This uses the same averaging as the per-investment row, but over the grand totals. If
        ' any investment had a nonzero request, the count is nonzero and the averages are shown;
        ' otherwise only the reduction totals appear.
        If loc_investment_total_all_investments(1) <> 0 Then
            loc_average_invested = Math.Round(loc_investment_total_all_investments(2) / loc_investment_total_all_investments(1))
            loc_row("ad_reqvalue") = Format(loc_average_invested, "###,##0")
            loc_average_return = Math.Round(loc_investment_total_all_investments(3) / loc_investment_total_all_investments(1))
            loc_row("ad_retvalue") = Format(loc_average_return, "###,##0")

            If loc_average_invested <> 0 Then
                loc_percentage = Math.Round(loc_average_return / loc_average_invested * 100, 1)
                loc_row("ad_return") = Format(loc_percentage, "###,##0.00 \%")
            End If
        End If
        loc_row("ad_redinbuildcost") = Format(loc_investment_total_all_investments(4), "###,##0")
        loc_row("ad_redinriskcost") = Format(loc_investment_total_all_investments(5), "###,##0")
        loc_row("ad_redinjobdelay") = Format(loc_investment_total_all_investments(6), "###,##0.0")
        loc_table.Rows.Add(loc_row)
        ' create row for next investment 
        loc_row = loc_table.NewRow
        ' Trailing row with inv_num 9999 and no figures, closing the report.
        loc_row("inv_num") = 9999
        loc_table.Rows.Add(loc_row)

    End Sub

#End Region

End Class
