' Turns the current team's per-period status records into two display tables, operational_summary
' and shareprice_summary, which it keeps in m_analysis_data. It also sends each drill-down button
' click to the matching detail screen. Each extraction reads teams_status joined to period for
' g_tem_num, drops any earlier copy of its own table, and then adds one row per period with the
' figures already formatted as text. Percent-change columns come from Determine_Percentage_Change,
' and the share-price factor columns are summed from teams_period_affects rows held in
' m_dataset_db. Option Strict Off is what allows the late-bound sender.name and the arithmetic on
' Object-typed DataRow fields to compile.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    '**************************************************************************************
    '*** Controls
    '**************************************************************************************
    Private Sub Btn_DD_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Btn_DD_Mv.Click, Btn_DD_Ecb.Click, Btn_DD_Cst.Click, Btn_DD_Reth.Click, Btn_DD_Retr.Click, _
                Btn_DD_Ovh.Click, Btn_DD_Corp.Click, Btn_DD_Ci.Click, Btn_DD_Oi.Click, Btn_DD_Fw.Click, _
                Btn_DD_Ifd.Click, Btn_DD_Mrict.Click, Btn_DD_Ce.Click, Btn_DD_Ir.Click, Btn_DD_Cv.Click

        'Use this button to choose the piece of data to drill down on

        Dim button_name, period_name As String
        ' sender is typed Object, so reading name is late bound and resolved at run time against
        ' whichever button raised Click.
        button_name = sender.name.ToString
        ' Mid is 1-based and the shared prefix "Btn_DD_" is seven characters, so starting at
        ' position 8 keeps only the suffix: "Btn_DD_Mrict" gives "Mrict" and "Btn_DD_Mv" gives
        ' "Mv". This suffix is the value the Select Case below matches.
        period_name = Mid(button_name, 8) 'operations that are possible are "mv", "ecb" etc

        'Set which period is being drilled down on
        g_period_chosen = _operatingPeriod

        ' Several suffixes share one detail screen: Mv, Ecb and Cst all reopen the same form, as
        ' do Reth with Retr and Ci with Oi. A suffix that matches no Case only sets
        ' g_period_chosen and opens nothing.
        Select Case period_name

            Case "Mv", "Ecb", "Cst"
                'reload the correct drill down screen
                EiFrmTemDDPa.Close()
                ' When this name refers to the form's default instance, assigning Nothing disposes
                ' it, and the next reference builds a new instance. Show on the following line
                ' therefore opens a freshly constructed form, not the previous window redisplayed.
                EiFrmTemDDPa = Nothing
                ' The new instance is created only here, after g_period_chosen has been set above.
                ' Every branch below repeats the same close, clear and show sequence for its own
                ' form.
                EiFrmTemDDPa.Show()

            Case "Reth", "Retr"
                'reload the correct drill down screen
                EiFrmTemDDRet.Close()
                EiFrmTemDDRet = Nothing
                EiFrmTemDDRet.Show()

            Case "Ovh"
                'reload the correct drill down screen
                EiFrmTemDDOvh.Close()
                EiFrmTemDDOvh = Nothing
                EiFrmTemDDOvh.Show()

            Case "Corp"
                'reload the correct drill down screen
                EiFrmTemDDCorp.Close()
                EiFrmTemDDCorp = Nothing
                EiFrmTemDDCorp.Show()

            Case "Ci", "Oi"
                'reload the correct drill down screen
                EiFrmTemDDCi.Close()
                EiFrmTemDDCi = Nothing
                EiFrmTemDDCi.Show()

            Case "Fw"
                'reload the correct drill down screen
                EiFrmTemDDFw.Close()
                EiFrmTemDDFw = Nothing
                EiFrmTemDDFw.Show()

            Case "Ifd"
                'reload the correct drill down screen
                EiFrmTemDDIfd.Close()
                EiFrmTemDDIfd = Nothing
                EiFrmTemDDIfd.Show()

            Case "Mrict"
                'reload the correct drill down screen
                EiFrmTemDDMrict.Close()
                EiFrmTemDDMrict = Nothing
                EiFrmTemDDMrict.Show()

            Case "Ce"
                'reload the correct drill down screen
                EiFrmTemDDCe.Close()
                EiFrmTemDDCe = Nothing
                EiFrmTemDDCe.Show()

            Case "Ir"
                'reload the correct drill down screen
                EiFrmTemDDIr.Close()
                EiFrmTemDDIr = Nothing
                EiFrmTemDDIr.Show()

            Case "Cv"
                'reload the correct drill down screen
                EiFrmTemDDCv.Close()
                EiFrmTemDDCv = Nothing
                EiFrmTemDDCv.Show()

        End Select
    End Sub
    '***************************************************************************************
    '*** Extractions
    '***************************************************************************************
    Private Sub Extract_Operating_Performance_Summary()

        'Extracts company information from the operational performance data 
        'teams_status
        '     tsf_meaval, tsf_bonusearlycomplete, tsf_retrepaid, tsf_retheld, ad_totalvalue 
        'datumns.
        '...........................................................................................

        'Dimension the dataset 
        '........................................................................................
        Dim extract_data As New DataSet
        Dim adapter_ts As OleDbDataAdapter

        'Dimension variables
        '...........................................................................................
        Dim statement As String
        Dim component_total As Single

        'Fill the datasets that we will be creating the analysis from
        '...........................................................................................
        Try
            ' Joins teams_status to period on the period number, limited to the current team and
            ' to periods above zero. It is ordered by period so the summary rows are added in
            ' period order. OleDb binds the ? placeholder by position, so the parameter name given
            ' below plays no part in matching.
            statement = "Select tsf.*, per.per_status, per.per_yearqtr " & _
                        "from teams_status as tsf, period as per where " & _
                        "tem_num = ? and " & _
                        "tsf.tsf_per > 0 and " & _
                        "per.per_per = tsf.tsf_per " & _
                        "order by tsf.tsf_per"
            adapter_ts = New OleDbDataAdapter(statement, Connection)
            ' g_tem_num is read at the moment of the call, so the table reflects whichever team is
            ' current when this method runs.
            adapter_ts.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            adapter_ts.Fill(extract_data, "teams_status")
        Catch ex As Exception
            ' On a failed fill the method returns before m_analysis_data is touched, so any
            ' operational_summary table left by an earlier call stays as it was.
            MsgBox("failed filling of datastore in EiFrmTemAnaFinPerf/Extract_Operating_Performance_Summary")
            Exit Sub
        End Try

        'Create the new table and dimension all new variables within
        '...........................................................................................
        Dim new_table As DataTable
        Dim new_column As DataColumn

        'Execute the code
        '...........................................................................................
        If m_analysis_data.Tables("operational_summary") IsNot Nothing Then m_analysis_data.Tables.Remove("operational_summary")
        ' The old table of this name is removed just before this line because Tables.Add with a
        ' name already in the DataSet throws DuplicateNameException. Removing it also means
        ' repeated calls never leave stale rows behind.
        new_table = m_analysis_data.Tables.Add("operational_summary")

        'Set the columns name for the new table
        '...........................................................................................
        new_column = new_table.Columns.Add("tsf_per", GetType(Integer)) : new_column.DefaultValue = 0
        ' Apart from tsf_per, every column is text because each cell holds a display string built
        ' with Format. The empty-string default is what a row shows for any column the loop leaves
        ' unset.
        new_column = new_table.Columns.Add("per_status", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("per_yearqtr", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_totalvalue", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_jobcost", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_gp", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_overheadcost", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_opnit", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_gppercost", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_ovhpercost", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_oppercost", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_divpercost", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_fwdwrk", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_fwdmrg", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_shrprc", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_compvalue", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initcashaccbal", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_perchgcashaccbal", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_cashaccbal", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initcapbseval", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_perchgcapbseval", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_capbseval", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initinvestval", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_perchginvestval", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_investval", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_gr", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initcompvalue", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_perchgcompvalue", GetType(String)) : new_column.DefaultValue = ""

        For Each ts_row As DataRow In extract_data.Tables("teams_status").Rows
            'Create the new row form the old row
            '.......................................................................................
            Dim analysis_row As DataRow
            analysis_row = new_table.NewRow

            'Transfer the information to the new row
            '.......................................................................................
            analysis_row("tsf_per") = ts_row("tsf_per")
            analysis_row("per_status") = ts_row("per_status")
            analysis_row("per_yearqtr") = ts_row("per_yearqtr")

            'Calculate the total value
            component_total = ts_row("tsf_meaval") + ts_row("tsf_bonusearlycomplete") + ts_row("tsf_retrepaid") - ts_row("tsf_retheld")
            ' Total value is measured value plus the early-completion bonus plus retention repaid,
            ' less retention held. For example, 1000 + 50 + 20 - 30 gives 1040, shown as "1,040".
            ' The sum is held in a Single, so totals beyond about seven significant digits are
            ' rounded before formatting.
            analysis_row("ad_totalvalue") = Format(component_total, "###,##0")

            'Calculate the rest of the profit and loss statement
            '.............................................................................
            analysis_row("tsf_jobcost") = Format(ts_row("tsf_jobcost"), "###,##0")
            ' Money figures are rounded to whole units with thousands separators; 12345.6 shows as
            ' "12,346".
            analysis_row("tsf_gp") = Format(ts_row("tsf_gp"), "###,##0")
            analysis_row("tsf_overheadcost") = Format(ts_row("tsf_overheadcost"), "###,##0")
            analysis_row("tsf_opnit") = Format(ts_row("tsf_opnit"), "###,##0")

            'Calculate the percentages
            If ts_row("tsf_jobcost") <> 0 Then
                ' The four ratios are computed only when job cost is non-zero; otherwise those
                ' cells keep their blank default and no division happens. The backslash in "##0.0
                ' \%" makes the percent sign a literal, so Format does not scale by 100, and the
                ' multiplication is done here instead. With gross profit 250 and job cost 1000 the
                ' cell reads "25.0 %".
                component_total = (ts_row("tsf_gp") / ts_row("tsf_jobcost")) * 100
                analysis_row("ad_gppercost") = Format(component_total, "##0.0 \%")
                component_total = (ts_row("tsf_overheadcost") / ts_row("tsf_jobcost")) * 100
                analysis_row("ad_ovhpercost") = Format(component_total, "##0.0 \%")
                component_total = (ts_row("tsf_opnit") / ts_row("tsf_jobcost")) * 100
                analysis_row("ad_oppercost") = Format(component_total, "##0.0 \%")
                component_total = (ts_row("tsf_divpaid") / ts_row("tsf_jobcost")) * 100
                ' Dividends paid are read from the joined status row for this ratio, although this
                ' table has no column of its own for the dividend amount.
                analysis_row("ad_divpercost") = Format(component_total, "##0.0 \%")
            End If

            'Work with the statistics
            '.............................................................................
            analysis_row("tsf_fwdwrk") = Format(ts_row("tsf_fwdwrk"), "###,##0")
            analysis_row("tsf_fwdmrg") = Format(ts_row("tsf_fwdmrg"), "###,##0")
            ' Share price keeps two decimals, unlike the whole-unit money columns around it.
            analysis_row("tsf_shrprc") = Format(ts_row("tsf_shrprc"), "##0.00")
            analysis_row("tsf_compvalue") = Format(ts_row("tsf_compvalue"), "###,##0")

            'Work on the balance sheet
            '.............................................................................
            analysis_row("tsf_initcashaccbal") = Format(ts_row("tsf_initcashaccbal"), "###,##0")
            ' Determine_Percentage_Change receives the opening and then the closing balance. Its
            ' result is printed with a literal percent sign and no further scaling, so the text
            ' shows exactly the number it returns.
            component_total = Determine_Percentage_Change(ts_row("tsf_initcashaccbal"), ts_row("tsf_cashaccbal"))
            analysis_row("ad_perchgcashaccbal") = Format(component_total, "##0.00 \%")
            analysis_row("tsf_cashaccbal") = Format(ts_row("tsf_cashaccbal"), "###,##0")

            ' The capital-base and investment groups below follow the same pattern of opening
            ' value, percent change and closing value as the cash balance above.
            analysis_row("tsf_initcapbseval") = Format(ts_row("tsf_initcapbseval"), "###,##0")
            component_total = Determine_Percentage_Change(ts_row("tsf_initcapbseval"), ts_row("tsf_capbseval"))
            analysis_row("ad_perchgcapbseval") = Format(component_total, "##0.00 \%")
            analysis_row("tsf_capbseval") = Format(ts_row("tsf_capbseval"), "###,##0")

            analysis_row("tsf_initinvestval") = Format(ts_row("tsf_initinvestval"), "###,##0")
            component_total = Determine_Percentage_Change(ts_row("tsf_initinvestval"), ts_row("tsf_investval"))
            analysis_row("ad_perchginvestval") = Format(component_total, "##0.00 \%")
            analysis_row("tsf_investval") = Format(ts_row("tsf_investval"), "###,##0")

            ' Growth rate is shown with three decimals, for example 1.25 as "1.250".
            analysis_row("tsf_gr") = Format(ts_row("tsf_gr"), "##0.000")

            analysis_row("tsf_initcompvalue") = Format(ts_row("tsf_initcompvalue"), "###,##0")
            ' tsf_compvalue was already written in the statistics block; writing it again here
            ' produces the same text.
            component_total = Determine_Percentage_Change(ts_row("tsf_initcompvalue"), ts_row("tsf_compvalue"))
            analysis_row("ad_perchgcompvalue") = Format(component_total, "##0.00 \%")
            analysis_row("tsf_compvalue") = Format(ts_row("tsf_compvalue"), "###,##0")

            'Add the new row to the table
            '.......................................................................................
            new_table.Rows.Add(analysis_row)
        Next
    End Sub
    ''' <summary>
    ''' Builds one share-price row per period. Each row holds the opening and closing price, the
    ''' price change split into five factor buckets, and opening and closing figures for equity,
    ''' company value, forward margin and growth rate. It reads the same status query as the
    ''' operating summary, and the per-period factor sums come from teams_period_affects.
    ''' </summary>
    Private Sub Extract_Share_Price_Summary()

        'Extracts company information from the operational performance data 
        'teams_status
        '     tsf_initshrprc, tsf_shrprcaff, tsf_shrprc 
        '     tsf_numshares, tsf_equity, tsf_initequity, tsf_divpaid, tsf_divperequity, tsf_initcompvalue, tsf_compvalue, tsf_initfwdmrg, tsf_fwdmrg
        '     tsf_initgr, tsf_gr, tsf_divpaid, tsf_divperequity
        '     ad_chgduetodiv, ad_chgduetocv, ad_chgduetofm, ad_chgduetogr, ad_chgduetowe
        'datumns.
        '...........................................................................................

        'Dimension the dataset 
        '........................................................................................
        Dim extract_data As New DataSet
        ' adapter_ts loads the status rows. adapter_tpaf loads the team's SHRPRC effects into the
        ' same local DataSet.
        Dim adapter_ts, adapter_tpaf As OleDbDataAdapter

        'Dimension variables
        '...........................................................................................
        Dim chg_element As Integer
        Dim statement As String
        ' VB upper bound 5 gives six slots, indices 0 to 5. Slots 1 to 5 accumulate share-price
        ' effects by affector code, and slot 0 is scratch for the change figures computed near the
        ' end of each row.
        Dim component_total(5) As Single

        'Fill the datasets that we will be creating the analysis from
        '...........................................................................................
        Try
            ' Same join, team filter, period filter and ordering as the operating summary, so both
            ' tables carry the same periods in the same order.
            statement = "Select tsf.*, per.per_status, per.per_yearqtr " & _
                                "from teams_status as tsf, period as per where " & _
                                "tem_num = ? and " & _
                                "tsf.tsf_per > 0 and " & _
                                "per.per_per = tsf.tsf_per " & _
                                "order by tsf.tsf_per"
            adapter_ts = New OleDbDataAdapter(statement, Connection)
            adapter_ts.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            adapter_ts.Fill(extract_data, "teams_status")

            ' Limited to the current team, to effects whose target is SHRPRC, and to non-zero
            ' changes, ordered by affector.
            statement = "Select * from teams_period_affects where " & _
                         "tem_num = ?" & _
                         " and tpaf_what = 'SHRPRC' and tpaf_change <> 0 " & _
                         "order by tpaf_affector"
            adapter_tpaf = New OleDbDataAdapter(statement, Connection)
            adapter_tpaf.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            adapter_tpaf.Fill(extract_data, "teams_period_affects")
        Catch ex As Exception
            MsgBox("failed filling of datastore in EiFrmTemAnaFinPerf/Extract_Share_Price_Summary")
            ' Unlike the operating summary, a failure does not always end the method. Only a
            ' missing teams_status table stops it, so a failure in the second fill still shows the
            ' message and then goes on to build the table.
            If extract_data.Tables("teams_status") Is Nothing Then Exit Sub
        End Try


        'Create the new table and dimension all new variables within
        '...........................................................................................
        Dim new_table As DataTable
        Dim new_column As DataColumn

        'Execute the code
        '...........................................................................................
        If m_analysis_data.Tables("shareprice_summary") IsNot Nothing Then m_analysis_data.Tables.Remove("shareprice_summary")
        ' Same replace-by-name step as the operating summary, so each call fully rebuilds
        ' shareprice_summary.
        new_table = m_analysis_data.Tables.Add("shareprice_summary")

        'Set the columns name for the new table
        '...........................................................................................
        new_column = new_table.Columns.Add("tsf_per", GetType(Integer)) : new_column.DefaultValue = 0
        ' Every column except tsf_per holds formatted text, with blank as the default for anything
        ' left unset.
        new_column = new_table.Columns.Add("per_status", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("per_yearqtr", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_initshrprc", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_shrprcaff", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_shrprc", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_numshares", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_equity", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("ad_chgduetodiv", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_chgduetocv", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_chgduetofm", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_chgduetogr", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_chgduetowe", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initshrexpleveldesc", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_initequity", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_divpaid", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_divperequity", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initcompvalue", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_perchgcompvalue", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_compvalue", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initfwdmrg", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_perchgfwdmrg", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_fwdmrg", GetType(String)) : new_column.DefaultValue = ""

        new_column = new_table.Columns.Add("tsf_initgr", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("ad_chggr", GetType(String)) : new_column.DefaultValue = ""
        new_column = new_table.Columns.Add("tsf_gr", GetType(String)) : new_column.DefaultValue = ""

        For Each ts_row As DataRow In extract_data.Tables("teams_status").Rows
            'Clear the array
            '.......................................................................................
            Array.Clear(component_total, 0, component_total.Length)

            'Create the new row form the old row
            '.......................................................................................
            Dim sp_row As DataRow
            ' Array.Clear just above resets all six slots for each period, so effects summed for
            ' one period never carry into the next.
            sp_row = new_table.NewRow

            'Transfer the information to the new row
            '.......................................................................................
            sp_row("tsf_per") = ts_row("tsf_per")
            sp_row("per_status") = ts_row("per_status")
            sp_row("per_yearqtr") = ts_row("per_yearqtr")

            sp_row("tsf_initshrprc") = Format(ts_row("tsf_initshrprc"), "##0.00")
            ' The stored price-effect figure is printed unscaled with a literal percent sign, so
            ' 3.5 shows as "3.50 %".
            sp_row("tsf_shrprcaff") = Format(ts_row("tsf_shrprcaff"), "##0.00 \%")
            sp_row("tsf_shrprc") = Format(ts_row("tsf_shrprc"), "##0.00")
            sp_row("tsf_numshares") = Format(ts_row("tsf_numshares"), "###,##0")
            sp_row("tsf_equity") = Format(ts_row("tsf_equity"), "###,##0")

            'Determine the factors affect the share price
            '.............................................................................
            statement = "tpaf_per = " & ts_row("tsf_per") & " and " & _
                         "tpaf_what = 'SHRPRC' and " & _
                         "tpaf_change <> 0"
            ' The filter is a DataTable.Select expression rebuilt for each period from this row's
            ' tsf_per. It picks that period's non-zero SHRPRC effects from the
            ' teams_period_affects table in m_dataset_db, sorted by affector ascending.
            For Each tpaf_row As DataRow In m_dataset_db.Tables("teams_period_affects").Select(statement, "tpaf_affector asc")
                ' Affector codes 1 to 4 each map to their own slot, and any other code, such as 0
                ' or anything above 4, is pooled into slot 5. For example, effects (2, 1.5), (7,
                ' -0.5) and (9, 0.25) leave slot 2 at 1.5 and slot 5 at -0.25.
                Select Case tpaf_row("tpaf_affector")
                    Case 1 : chg_element = 1
                    Case 2 : chg_element = 2
                    Case 3 : chg_element = 3
                    Case 4 : chg_element = 4
                    Case Else : chg_element = 5
                End Select
                ' Several effects with the same affector in one period add together in that slot.
                component_total(chg_element) += tpaf_row("tpaf_change")
            Next
            ' A factor with no matching effects stays at zero after the clear and prints as "0.00
            ' %". The values are printed unscaled behind a literal percent sign.
            sp_row("ad_chgduetodiv") = Format(component_total(1), "##0.00 \%")
            sp_row("ad_chgduetocv") = Format(component_total(2), "##0.00 \%")
            sp_row("ad_chgduetofm") = Format(component_total(3), "##0.00 \%")
            sp_row("ad_chgduetogr") = Format(component_total(4), "##0.00 \%")
            sp_row("ad_chgduetowe") = Format(component_total(5), "##0.00 \%")

            'continue with the calculations
            '.............................................................................
            sp_row("tsf_initshrexpleveldesc") = ts_row("tsf_initshrexpleveldesc")
            sp_row("tsf_initequity") = Format(ts_row("tsf_initequity"), "###,##0")
            sp_row("tsf_divpaid") = Format(ts_row("tsf_divpaid"), "###,##0")
            sp_row("tsf_divperequity") = Format(ts_row("tsf_divperequity"), "##0.00 \%")

            sp_row("tsf_initcompvalue") = Format(ts_row("tsf_initcompvalue"), "###,##0")
            ' Slot 0 can be reused here because the five factor columns have already been written
            ' from slots 1 to 5.
            component_total(0) = Determine_Percentage_Change(ts_row("tsf_initcompvalue"), ts_row("tsf_compvalue"))
            sp_row("ad_perchgcompvalue") = Format(component_total(0), "##0.00 \%")
            sp_row("tsf_compvalue") = Format(ts_row("tsf_compvalue"), "###,##0")

            sp_row("tsf_initfwdmrg") = Format(ts_row("tsf_initfwdmrg"), "###,##0")
            ' Forward margin uses the same opening, percent change and closing pattern as company
            ' value.
            component_total(0) = Determine_Percentage_Change(ts_row("tsf_initfwdmrg"), ts_row("tsf_fwdmrg"))
            sp_row("ad_perchgfwdmrg") = Format(component_total(0), "##0.00 \%")
            sp_row("tsf_fwdmrg") = Format(ts_row("tsf_fwdmrg"), "###,##0")

            sp_row("tsf_initgr") = Format(ts_row("tsf_initgr"), "##0.000")
            ' The growth-rate change is a plain difference, not a percentage. Going from an
            ' opening 1.100 to a closing 1.250 gives 0.15, shown as "0.150"; a fall gives a
            ' negative figure.
            component_total(0) = ts_row("tsf_gr") - ts_row("tsf_initgr")
            sp_row("ad_chggr") = Format(component_total(0), "##0.000")
            sp_row("tsf_gr") = Format(ts_row("tsf_gr"), "##0.000")


            'Add the new row to the table
            '.......................................................................................
            new_table.Rows.Add(sp_row)
        Next
    End Sub

End Class
