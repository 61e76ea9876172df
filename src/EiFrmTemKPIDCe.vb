''' <summary>
''' Read-only form showing, for team g_tem_num, how the capital employed KPI was built up period by
''' period.
''' </summary>
Public Class EiFrmTemKPIDCe

    REM ----  CODE FOR INITIAL PROCESSING OF FORM 

    Private Sub EiFrmTemKPIDCe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        REM ----  DEFINE VARIABLES AND SUBSIDIARY VARIABLES WITHIN THIS CODE
        Dim ad_ind As Single
        Dim ad_delta As Single
        Dim ad_bmark As Single
        ' Element 1 holds the running total of capital base utilisation over the periods read so
        ' far.
        Dim ad_cumcbutot() As Single = New Single(1) {}
        Dim ad_ds As New DataSet
        Dim kpi_ds As New DataSet
        REM ----  DATAROW
        Dim dr_ad As DataRow
        REM ----  DATAROWS AND TABLES USED WHEN BUILDING THE KPIDC TABLE
        Dim dr_status As DataRow
        Dim dr_perratings As DataRow
        REM ----  DATATABLE
        Dim dt_ad As DataTable
        REM ----  DATACOLUMN
        Dim dc_ad As DataColumn
        REM ----  STRING
        Dim selstr As String
        REM ---- OBTAIN THE DATA REQUIRED FOR THIS FORM AND STORE IN DATASET
        REM ---- DEFINE THE OLEDBDATA ADAPTERS REQUIRED TO FILL THE DATASET 
        Dim da_teams_status As OleDb.OleDbDataAdapter
        Dim da_teams_performance_ratings As OleDb.OleDbDataAdapter
        REM---- open the tables on the database required to populate this form and fill with relevant data
        Try
            'THIS TABLE CONTAINS inccapbse, redcapbse int fin utilised forwrd workrwd workloadpriorbid & workwon
            selstr = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per where tem_num = ? and tsf.tsf_per > 0 and per.per_per = tsf.tsf_per order by tsf.tsf_per"
            da_teams_status = New OleDb.OleDbDataAdapter(selstr, Connection)
            ' OLE DB binds parameters by position to the ? placeholders; the parameter name is not
            ' matched.
            da_teams_status.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da_teams_status.Fill(ad_ds, "teams_status")


            REM---- GET the KPI weightings from the teams_performance_ratings table
            selstr = "Select * from teams_performance_ratings where tem_num = ?"
            da_teams_performance_ratings = New OleDb.OleDbDataAdapter(selstr, Connection)
            da_teams_performance_ratings.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da_teams_performance_ratings.Fill(ad_ds, "teams_performance_ratings")


        Catch ex As Exception
            selstr = "Failed filling of the datastore in EiFrmTemKPIDCe/EiFrmTemKPIDCe_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(selstr)
            ' Closing and leaving here stops the table build from running on an unfilled dataset.
            Me.Close()
            Exit Sub
        End Try

        REM   ADD THE DATA NEEEDED FOR THIS FORM TO THE DATASET KPI_DS
        REM ---- ADD A TABLE TO THE DATASET CALLED KPIDCE
        dt_ad = kpi_ds.Tables.Add("kpidce")
        REM ---- DEFINE COLUMNS AND ADD TO THE DATAROWS 
        REM ---- DEFINE COLUMN 1 FOR A DATAROW AND ADD TO DATATABLE (tsf_per may be added from teams_status but builds an error when rebuilding on screen.)
        dc_ad = dt_ad.Columns.Add("tsf_per", GetType(Int32))
        ' Column names must equal the grid columns' DataPropertyName values, because the grid does
        ' not generate its own columns.
        dc_ad.DefaultValue = 0
        REM ---- DEFINE COLUMN 2 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("per_status", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 3 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("per_yearqtr", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 4 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_initcbstartofperiod", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 5 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_cbchangeinperiod", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 6 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_cbwhenbidding", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 7 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_valueworkcbwillsupport", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 8 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_initworkloadpriortobidding", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 9 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_valueworkwonduringbidding", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 10 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_forwardworkloadafterbidding", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 11 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_capitalbaseutilisation", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 12 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_averagecapitalbaseeachperiod", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 13 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_benchmark", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 14 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_multofbenchmark", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- DEFINE COLUMN 15 FOR A DATAROW AND ADD TO DATATABLE
        dc_ad = dt_ad.Columns.Add("ad_kpiweighting", GetType(String))
        dc_ad.DefaultValue = ""
        REM ---- CLEAR THE ARRAY 
        Array.Clear(ad_cumcbutot, 0, ad_cumcbutot.Length)
        REM   CREATE A DATAROW AND COPY THE PREVIOUS STATUS  DATAROWS INTO IT 
        REM ---- ACCESS EACH OF THE TEAMS_STATUS DATAROWS
        For Each dr_status In ad_ds.Tables("teams_status").Rows
            REM ---- CREATE THE NEW DATAROW FOR THIS PERIOD AND ADD THE PREVIOUS STATUS DETAILS ONTO IT.
            dr_ad = dt_ad.NewRow()

            REM ---- UPDATE ROW FIELDS FOR THIS PERIOD IN DATAROW DR_AD
            REM ---- Fields taken directly from previous status table
            dr_ad("tsf_per") = dr_status("tsf_per")
            dr_ad("per_status") = dr_status("per_status")
            dr_ad("per_yearqtr") = dr_status("per_yearqtr")
            ' Values are stored as preformatted strings with thousands separators and no decimals;
            ' for example 1234567.8 becomes "1,234,568".
            dr_ad("ad_initcbstartofperiod") = Format(dr_status("tsf_initcapbseval"), "###,##0")
            ' ad_ind holds the net capital base change here and is reused later for the multiple
            ' of the benchmark.
            ad_ind = dr_status("tsf_inccapbse") - dr_status("tsf_redcapbse")
            dr_ad("ad_cbchangeinperiod") = Format(ad_ind, "###,##0")
            dr_ad("ad_cbwhenbidding") = Format(dr_status("tsf_capbsevalpriorbidding"), "###,##0")
            dr_ad("ad_valueworkcbwillsupport") = Format(dr_status("tsf_capbseworkloadthreshold"), "###,##0")
            dr_ad("ad_initworkloadpriortobidding") = Format(dr_status("tsf_initfwdwrk"), "###,##0")
            dr_ad("ad_valueworkwonduringbidding") = Format(dr_status("tsf_workwon"), "###,##0")
            dr_ad("ad_forwardworkloadafterbidding") = Format(dr_status("tsf_fwdwrkafterbidding"), "###,##0")
            REM ---- ACCUMULATE THE CAPITAL BASE UTILISATION TO DATE
            ad_cumcbutot(1) += dr_status("tsf_capbseutilised")
            REM ---- COMPUTE AND PUT AMOUNTS FOR THIS PERIOD INTO DATAROW DR_AD
            REM ---- Capital base utilisation
            dr_ad("ad_capitalbaseutilisation") = Format(dr_status("tsf_capbseutilised"), "##0.0 \%")
            REM ---- Average Capital base utilisation each period including period 4
            If dr_status("tsf_per") >= 4 Then
                ' The running total already includes this period, and periods 1 to 3 feed it even
                ' though no average is shown for them. Dividing by the period number assumes rows
                ' run 1, 2, 3 without gaps. For example, CBU of 70, 80, 90 and 100 give 340 / 4 =
                ' 85.0 % at period 4.
                ad_delta = ad_cumcbutot(1) / dr_status("tsf_per")
                ' The backslash makes the percent sign literal, so the stored value is shown as it
                ' is and not multiplied by 100; for example 85.26 shows as "85.3 %".
                dr_ad("ad_averagecapitalbaseeachperiod") = Format(ad_delta, "##0.0 \%")
            End If
            REM ---- Benchmark valus for CBU is equal to the average CBU at the end of the history (period 4) 
            If dr_status("tsf_per") = 4 Then
                dr_ad("ad_benchmark") = "YES"
                ' This relies on the query ordering by tsf_per, so period 4 is seen before any
                ' later period. ad_delta still holds the period-4 average from the block above. If
                ' no period-4 row is read, ad_bmark stays 0.
                ad_bmark = ad_delta
            End If
            REM ---- Multiple of benchmark (Average CBU / Average CBU Hist (Period 4)) measured for period 5 to n
            If dr_status("tsf_per") >= 5 And ad_bmark <> 0 Then
                ' The multiple of the benchmark compares the current average CBU with the period-4
                ' average. For example, a benchmark of 80.0 and an average of 88.0 give (8 / 80) +
                ' 1 = 1.1000. For a positive benchmark this equals average / benchmark, and
                ' Math.Abs keeps a rise above a negative benchmark showing as more than 1. A zero
                ' benchmark leaves the multiple blank.
                ad_ind = ((ad_delta - ad_bmark) / Math.Abs(ad_bmark)) + 1
                dr_ad("ad_multofbenchmark") = Format(ad_ind, "##0.0000")
            End If
            REM ---- KPI Weighting for capital employed measured for period 4 to n.
            If dr_status("tsf_per") >= 4 Then
                selstr = "tpr_baseper = " & dr_status("tsf_per")
                Dim dr_perrating_array() As DataRow = ad_ds.Tables("teams_performance_ratings").Select(selstr)
                ' Taking index 0 throws if no rating row exists for this period; if several exist,
                ' only the first is used.
                dr_perratings = dr_perrating_array(0)
                dr_ad("ad_kpiweighting") = Format(dr_perratings("tpr_capitalemployed"), "###,##0")
            End If
            REM ---- ADD THIS DATAROW DR-AD TO THE TABLE DT_AD
            dt_ad.Rows.Add(dr_ad)
        Next

        REM ---- DATABIND THE KPIDCE TABLE AND SET DEFAULTS ONSCREEN
        Bindingsource_Ad.DataSource = kpi_ds
        ' DataMember must match the name given when the kpidce table was added.
        Bindingsource_Ad.DataMember = "kpidce"
        REM ---- SET THE ALIGNMENT OF THE HEADERS FOR THE DATAGRIDVIEW DGV_Results
        Dim dgv_column As DataGridViewColumn
        dgv_column = DGV_Results.Columns("tsf_per")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgv_column = DGV_Results.Columns("ad_initcbstartofperiod")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_cbchangeinperiod")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_cbwhenbidding")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_valueworkcbwillsupport")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_initworkloadpriortobidding")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_valueworkwonduringbidding")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_forwardworkloadafterbidding")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_capitalbaseutilisation")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_averagecapitalbaseeachperiod")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_benchmark")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgv_column = DGV_Results.Columns("ad_multofbenchmark")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        dgv_column = DGV_Results.Columns("ad_kpiweighting")
        dgv_column.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        REM --- POPULATE THE USAGE STATEMENT UNDER THE TABLE
        lbl_usage.Text = "The key to maximising capital employed is to try and achieve a situation where after bids have been processed in a period, the forward workload of the company after bidding is as close to the value of workload the capital base will support as possible."
        REM ---- ALL DONE, FORM READY FOR USE

    End Sub

    Private Sub Mnu_Further_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click
        EiFrmTemAnaProPerf.Close()
        EiFrmTemAnaProPerf = Nothing
        EiFrmTemAnaProPerf.Show()
    End Sub
End Class
