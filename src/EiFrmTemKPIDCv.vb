' Builds a read-only table that shows, for each period after period 0, how the current team's
' company value changed from the start to the end of the period. It does this when the form loads.
' Two queries fill one dataset with the team's status rows, joined to the period table, and with
' its performance ratings. A loop then copies each status row into a separate display dataset as
' formatted text, using period 4 as the benchmark for later periods. The display table is bound to
' the grid through Bindingsource_Ad, and a menu item reopens the financial performance form from
' scratch.
Option Explicit On

Public Class EiFrmTemKPIDCv
    'This form is to show how the company value has been calculated at the end of each period.
    Private Sub EiFrmTemKPIDCv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        ' per4_comp_val stays 0 until the period 4 row is reached, and the benchmark multiple uses
        ' that 0 as its guard.
        Dim cls_comp_val, per4_comp_val, comp_val As Single
        Dim sql_string As String
        Dim da_t_sta As OleDb.OleDbDataAdapter
        Dim dataset_ds As New DataSet
        Dim dataset_disp As New DataSet
        Dim dr_ds_newrow, dr_tpr_row, dr_ds_row As DataRow
        Dim dt_kpidcv As DataTable
        Dim col_work As DataColumn
        Dim da_t_tpr As OleDb.OleDbDataAdapter
        Dim rows_tpr() As DataRow
        Try
            ' The rows must be ordered by period so that the loop meets period 4 before any later
            ' period; otherwise later rows get no benchmark multiple.
            sql_string = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as" _
            & " tsf, period as per where tem_num = ? and tsf.tsf_per" _
                        & " > 0 and per.per_per = tsf.tsf_per order by tsf.tsf_per"
            da_t_sta = New OleDb.OleDbDataAdapter(sql_string, Connection)
            da_t_sta.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            da_t_sta.Fill(dataset_ds, "teams_status")
            sql_string = "Select * from teams_performance_ratings where tem_num = ?"
            da_t_tpr = New OleDb.OleDbDataAdapter(sql_string, Connection)
            da_t_tpr.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            da_t_tpr.Fill(dataset_ds, "teams_performance_ratings")
        Catch exception_sql_do As Exception
            sql_string = "Failed filling of the datastore in " _
            & "EiFrmTemKPIDCv/EiFrmTemKPIDCv_Load due to :-" _
            & g_crlf_twice & exception_sql_do.Message
            MsgBox(sql_string)
            Me.Close()
            Exit Sub
        End Try
        ' Display columns are strings so values can be stored already formatted. Cells that do not
        ' apply to a period keep the empty-string default.
        dt_kpidcv = dataset_disp.Tables.Add("kpidcv")
        col_work = dt_kpidcv.Columns.Add("tsf_per", GetType(Integer))
        col_work.DefaultValue = 0
        col_work = dt_kpidcv.Columns.Add("per_status", GetType(String))
        col_work.DefaultValue = ""
        col_work = dt_kpidcv.Columns.Add("per_yearqtr", GetType(String))
        col_work.DefaultValue = ""
        col_work = dt_kpidcv.Columns.Add("ad_cvstartofperiod", GetType(String))
        col_work.DefaultValue = ""
        col_work = dt_kpidcv.Columns.Add("ad_cvperchangeinperiod", GetType(String))
        col_work.DefaultValue = ""
        col_work = dt_kpidcv.Columns.Add("ad_cvendofperiod", GetType(String))
        col_work.DefaultValue = ""
        col_work = dt_kpidcv.Columns.Add("ad_benchmark", GetType(String))
        col_work.DefaultValue = ""
        col_work = dt_kpidcv.Columns.Add("ad_multofbenchmark", GetType(String))
        col_work.DefaultValue = ""
        col_work = dt_kpidcv.Columns.Add("ad_kpiweighting", GetType(String))
        col_work.DefaultValue = ""
        For Each dr_ds_row In dataset_ds.Tables("teams_status").Rows
            dr_ds_newrow = dt_kpidcv.NewRow
            dr_ds_newrow.Item("tsf_per") = dr_ds_row.Item("tsf_per")
            dr_ds_newrow.Item("per_status") = dr_ds_row.Item("per_status")
            dr_ds_newrow.Item("per_yearqtr") = dr_ds_row.Item("per_yearqtr")
            dr_ds_newrow.Item("ad_cvstartofperiod") = Format(dr_ds_row.Item("tsf_initcompvalue"), "###,##0")
            cls_comp_val = EiModSubsShared.Determine_Percentage_Change(dr_ds_row.Item("tsf_initcompvalue"), dr_ds_row.Item("tsf_compvalue"))
            ' The backslash makes the percent sign literal, so the value from
            ' Determine_Percentage_Change is shown as it is, not multiplied by 100.
            dr_ds_newrow.Item("ad_cvperchangeinperiod") = Format(cls_comp_val, "##0.00 \%")
            dr_ds_newrow.Item("ad_cvendofperiod") = Format(dr_ds_row.Item("tsf_compvalue"), "###,##0")
            comp_val = dr_ds_row.Item("tsf_compvalue")
            ' Only period 4 is flagged as the benchmark, and its end value is kept for the rows
            ' that follow.
            If dr_ds_row.Item("tsf_per") = 4 Then
                dr_ds_newrow.Item("ad_benchmark") = "YES"
                per4_comp_val = dr_ds_row.Item("tsf_compvalue")

            End If
            If dr_ds_row.Item("tsf_per") >= 5 And per4_comp_val <> 0 Then
                ' Multiple of the benchmark is the relative change from period 4 plus one, divided
                ' by the absolute benchmark so a rise above a negative benchmark still gives more
                ' than 1. For example, a benchmark of 100,000 and a value of 120,000 gives 0.2 + 1
                ' = 1.2000. A benchmark of -50,000 and a value of 0 gives 1 + 1 = 2.0000.
                cls_comp_val = ((comp_val - per4_comp_val) / Math.Abs(per4_comp_val)) + 1
                dr_ds_newrow.Item("ad_multofbenchmark") = Format(cls_comp_val, "##0.0000")
            End If
            If dr_ds_row.Item("tsf_per") >= 4 Then
                ' Filter expression for DataTable.Select that matches rating rows whose base
                ' period equals this period; only the first match is used.
                sql_string = "tpr_baseper = " & dr_ds_row.Item("tsf_per")
                rows_tpr = dataset_ds.Tables("teams_performance_ratings").Select(sql_string)
                dr_tpr_row = rows_tpr(0)
                dr_ds_newrow.Item("ad_kpiweighting") = Format(dr_tpr_row.Item("tpr_compvalue"), "###,##0")
            End If
            dt_kpidcv.Rows.Add(dr_ds_newrow)
        Next dr_ds_row
        ' The grid shows the display table through the binding source, one row per status period.
        Bindingsource_Ad.DataSource = dataset_disp
        Bindingsource_Ad.DataMember = "kpidcv"
        ' Header alignment follows the cell content: numbers right-aligned, the period and the
        ' benchmark flag centred.
        DGV_Results.Columns("PeriodColumn").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_cvstartofperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_cvperchangeinperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_cvendofperiod").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_benchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("ad_multofbenchmark").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        lbl_usage.Text = "The key to increasing the value of the company is to generate more operating" _
         & " profit that feeds directly into the cash account. This is achieved by better" _
                & " job and overhead management."
    End Sub

    Private Sub Mnu_Further_Information_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click
        ' The mode is set before the financial performance form is shown.
        g_mode_string(1, 1) = "OPERATIONAL"
        EiFrmTemAnaFinPerf.Close()
        ' Setting the default instance to Nothing discards it, so the next reference creates a new
        ' form and its Load runs again.
        My.Forms.EiFrmTemAnaFinPerf = Nothing
        EiFrmTemAnaFinPerf.Show()

    End Sub
End Class
