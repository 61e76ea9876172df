''' <summary>
''' Builds a per-period table of one team's share price movements for display in the results grid.
''' The Load handler reads the team's status, performance-rating and share-price-affect rows through
''' OleDb into one DataSet. It then walks the status rows in period order and produces one formatted
''' row per period. Each row splits the period's change into five factor buckets and adds the
''' period-4 benchmark, the multiple of that benchmark, and a rating for period 4 onward. The menu
''' handler stores a mode string in a shared global array and then reopens another form.
''' </summary>
Public Class EiFrmTemKPIDSp

    ''' <summary>
    ''' Nothing is bound until all three source tables load and every period row has been built, so
    ''' the grid never shows a partial table.
    ''' </summary>
    Private Sub KpiCalculationForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        Rebind_Grids_On_New_List(Me)
        Dim ds_myds As New DataSet
        Dim ds_ds As New DataSet
        Dim sql_string As String
        Dim da_teams_status As OleDb.OleDbDataAdapter
        Dim da_teams_period_affects As OleDb.OleDbDataAdapter
        Dim da_teams_performance_ratings As OleDb.OleDbDataAdapter
        ' shareprice_bench lives outside the row loop and stays 0 until the period-4 row is seen,
        ' so benchmark multiples appear only for later periods.
        Dim shareprice, shareprice_bench, grow_multofbenchm As Single
        Dim influence As Integer
        Dim dr_mynewrow, dr_teams_period_affects, dr_teams_performance_ratings As DataRow

        Dim myds_mytable As DataTable
        Dim myds_mycolumn As DataColumn
        ' Indices 0 to 5 exist, but only slots 1 to 5 are used, one per affector bucket.
        Dim tpafs_change(5) As Single
        Dim tpaf_whereclause As String
        Dim select_rows_tpaf As DataRow()
        Dim dr_mystatusrow As DataRow
        Dim select_rows As DataRow()

        'create the datasource for the datagriview for showing the share price changes and kpi weightings
        Try

            ' The join adds each period's status and year/quarter, skips periods of 0 or below,
            ' and sorts ascending, which puts period 4 ahead of the periods that compare against
            ' it.
            sql_string = "Select tsf.*, per.per_status, per.per_yearqtr" & _
                             " from teams_status as tsf, period as per" & _
                             " where tem_num = ?" & _
                             " and tsf.tsf_per > 0" & _
                             " and per.per_per = tsf.tsf_per" & _
                             " order by tsf.tsf_per"
            da_teams_status = New OleDb.OleDbDataAdapter(sql_string, Connection)
            ' OleDb parameters are positional, so the "?" name is ignored and only the order of
            ' AddWithValue calls matters.
            da_teams_status.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            da_teams_status.Fill(ds_myds, "teams_status")

            sql_string = "Select * from teams_performance_ratings" & _
                               " where tem_num = ?"
            da_teams_performance_ratings = New OleDb.OleDbDataAdapter(sql_string, Connection)
            da_teams_performance_ratings.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            da_teams_performance_ratings.Fill(ds_myds, "teams_performance_ratings")


            ' Only SHRPRC affects with a nonzero change are loaded, so a factor with no rows shows
            ' 0.00 %.
            sql_string = "Select * from teams_period_affects" & _
                               " where tem_num = ?" & _
                               " and tpaf_what = 'SHRPRC' and tpaf_change <> 0" & _
                               " order by tpaf_affector"
            da_teams_period_affects = New OleDb.OleDbDataAdapter(sql_string, Connection)
            da_teams_period_affects.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            da_teams_period_affects.Fill(ds_myds, "teams_period_affects")

        Catch ex As Exception
            ' A failure in any of the three fills stops the load before the display table is
            ' built, leaving the grid unbound.
            MsgBox("failed filling of datastore in KpiCalculationForm/KpiCalculationForm_Load")
            Exit Sub
        End Try

        ' Every display column except tsf_per is a preformatted string, and the "" defaults leave
        ' cells blank for values a row never sets.
        myds_mytable = ds_ds.Tables.Add("kpidsp")
        myds_mycolumn = myds_mytable.Columns.Add("tsf_per", GetType(System.Int32))
        myds_mycolumn.DefaultValue = 0
        myds_mycolumn = myds_mytable.Columns.Add("per_status", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("per_yearqtr", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_spstartofperiod", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_chgduetodiv", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_chgduetocv", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_chgduetofm", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_chgduetogr", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_chgduetowe", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_overallchg", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_spendofperiod", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_benchmark", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_multofbenchmark", GetType(System.String))
        myds_mycolumn.DefaultValue = ""
        myds_mycolumn = myds_mytable.Columns.Add("ad_kpiweighting", GetType(System.String))
        myds_mycolumn.DefaultValue = ""

        'create each row in the dataset for the given period/year and add the appropriate information to it
        For Each dr_mystatusrow In ds_myds.Tables("teams_status").Rows

            ' Clearing the buckets for each period stops changes from earlier periods adding into
            ' this one.
            Array.Clear(tpafs_change, 0, tpafs_change.Length)
            dr_mynewrow = myds_mytable.NewRow()

            'load the period and the year/qtr information
            dr_mynewrow("tsf_per") = dr_mystatusrow("tsf_per")
            dr_mynewrow("per_status") = dr_mystatusrow("per_status")
            dr_mynewrow("per_yearqtr") = dr_mystatusrow("per_yearqtr")

            'load the rest of the share price information
            dr_mynewrow("ad_spstartofperiod") = Format(dr_mystatusrow("tsf_initshrprc"), "##0.00")

            'read all the entries in teams period affects where tpaf_per is equal to the period in the main loop

            tpaf_whereclause = "tpaf_per = " & dr_mystatusrow("tsf_per")
            ' The filter is built from the numeric period, so it selects only this period's affect
            ' rows from the table already in memory.
            select_rows_tpaf = ds_myds.Tables("teams_period_affects").Select(tpaf_whereclause)

            'read each row and load the differences per factor into the array in the approriate slot

            For Each dr_teams_period_affects In select_rows_tpaf

                ' Affectors 1 to 4 each get their own slot, and any other value falls into slot 5.
                Select Case dr_teams_period_affects("tpaf_affector")

                    Case 1
                        influence = 1

                    Case 2
                        influence = 2

                    Case 3
                        influence = 3

                    Case 4
                        influence = 4

                    Case Else
                        influence = 5

                End Select

                ' Several rows with the same affector are summed: changes of 1.5 and -0.5 for
                ' affector 2 give 1.0, shown as "1.00 %".
                tpafs_change(influence) = tpafs_change(influence) + dr_teams_period_affects("tpaf_change")

            Next

            'load the differences per factor into the dataset every time round.

            dr_mynewrow("ad_chgduetodiv") = Format(tpafs_change(1), "##0.00" & " \%")
            dr_mynewrow("ad_chgduetocv") = Format(tpafs_change(2), "##0.00" & " \%")
            dr_mynewrow("ad_chgduetofm") = Format(tpafs_change(3), "##0.00" & " \%")
            dr_mynewrow("ad_chgduetogr") = Format(tpafs_change(4), "##0.00" & " \%")
            dr_mynewrow("ad_chgduetowe") = Format(tpafs_change(5), "##0.00" & " \%")
            dr_mynewrow("ad_overallchg") = Format(dr_mystatusrow("tsf_shrprcaff"), "##0.00 \%")
            dr_mynewrow("ad_spendofperiod") = Format(dr_mystatusrow("tsf_shrprc"), "##0.00")

            ' The field is converted implicitly to Single here for the benchmark arithmetic.
            shareprice = dr_mystatusrow("tsf_shrprc")
            'set the share price benchmark at the end of p4.
            If dr_mystatusrow("tsf_per") = 4 Then
                ' Only the period-4 row is marked as the benchmark, and its end-of-period price
                ' becomes shareprice_bench.
                dr_mynewrow("ad_benchmark") = "YES"
                shareprice_bench = dr_mystatusrow("tsf_shrprc")
            End If

            If dr_mystatusrow("tsf_per") >= 5 And shareprice_bench <> 0 Then
                ' The growth relative to the benchmark plus 1: a benchmark of 10 and a price of 12
                ' give 2/10+1 = 1.2, shown as "1.2000". Math.Abs keeps the direction right for a
                ' negative benchmark: -10 and -5 give 5/10+1 = 1.5.
                grow_multofbenchm = ((shareprice - shareprice_bench) / Math.Abs(shareprice_bench)) + 1
                dr_mynewrow("ad_multofbenchmark") = Format(grow_multofbenchm, "##0.0000")
            End If

            ' Ratings are shown from period 4 onward, taking the first rating row whose
            ' tpr_baseper equals this period.
            If dr_mystatusrow("tsf_per") >= 4 Then
                'get the rating from the teams performance ratings and add it to the results dataset
                sql_string = "tpr_baseper = " & dr_mystatusrow("tsf_per")
                select_rows = ds_myds.Tables("teams_performance_ratings").Select(sql_string)
                dr_teams_performance_ratings = select_rows(0)
                ' The "###,##0" format shows a whole number with thousands separators and no
                ' decimals.
                dr_mynewrow("ad_kpiweighting") = Format(dr_teams_performance_ratings("tpr_shrprc"), "###,##0")
            End If


            'add the row to the table
            myds_mytable.Rows.Add(dr_mynewrow)


        Next

        'load the datasource and the bindingsource
        Me.Bindingsource_Ad.DataSource = ds_ds
        Me.Bindingsource_Ad.DataMember = "kpidsp"

        'load the datagridview propertises
        Me.DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Headers are found by the kpidsp column names, so renaming a column in the table means
        ' changing it here too.
        Me.DGV_Results.Columns("ad_spstartofperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_chgduetodiv").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_chgduetocv").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_chgduetofm").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_chgduetogr").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_chgduetowe").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_overallchg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_spendofperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Results.Columns("ad_multofbenchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' The explanatory text is joined with the global line-break strings, putting one factor on
        ' each line.
        Me.lbl_usage.Text = "The share price is influenced by internal factors, related to the company’s decisions :- " & g_crlf_single & "- The level of dividend paid to the shareholders" & g_crlf_single & "- Changes in the value of the company" & g_crlf_single & "- Changes in the future profitability of the company" & g_crlf_single & "- Changes in the debt burden of the Company" & g_crlf_twice & "and external factors (world events), outside of the company’s control."


    End Sub

    Private Sub Mnu_Further_Information_Click(sender As System.Object, e As System.EventArgs) Handles Mnu_Further_Information.Click
        ' The mode is stored in the shared global array before the other form is closed, cleared
        ' and shown again.
        g_mode_string(1, 1) = "SHAREHOLDERS"
        EiFrmTemAnaFinPerf.Close()
        EiFrmTemAnaFinPerf = Nothing
        EiFrmTemAnaFinPerf.Show()

    End Sub
End Class
