' Shows one team's forward workload and margin for the chosen period when the form loads. The load
' handler reads the team's decisions and status rows into one DataSet, using g_tem_num and
' g_period_chosen as filters. It then has Extract_Forward_Workload_And_Margin fill a second
' DataSet with per-job rows and two totals. The job rows go to the grid through Bindingsource_Ad,
' while the status figures and totals go to labels.
Option Explicit On
Imports System.Data.OleDb
Public Class EiFrmTemDDFw
     Private Sub ForwardWorkloadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        Dim ds_datasource As New DataSet
        Dim ds_fwdworkload As New DataSet
        Dim fw_fm_total_margin As Single
        Dim fw_fm_total_fwdworkload As Single
        Dim sql As String
        Dim OleDbDataAdapter As OleDbDataAdapter
        Dim OleDbDataAdapter1 As OleDbDataAdapter
        Dim dr_team_decisions_general As DataRow
        Dim dr_team_status As DataRow
        Dim tsf_workwon_minus_actualvalueprogressedintheperiod As Single
        Try
            ' get data using sql as filter etc.....
            sql = "select * from teams_decisions_general where tem_num = ? and tdg_per = ?"
            OleDbDataAdapter = New OleDbDataAdapter(sql, Connection)
            ' OleDb matches "?" placeholders by position, not by name, so the two AddWithValue
            ' calls must stay in the same order as the placeholders.
            OleDbDataAdapter.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            OleDbDataAdapter.SelectCommand.Parameters.AddWithValue("@tdg_per", g_period_chosen)
            OleDbDataAdapter.Fill(ds_datasource, "teams_decisions_general")
            sql = "select * from teams_status where tem_num = ? and tsf_per = ?"
            OleDbDataAdapter1 = New OleDbDataAdapter(sql, Connection)
            OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            OleDbDataAdapter1.SelectCommand.Parameters.AddWithValue("@tsf_per", g_period_chosen)
            OleDbDataAdapter1.Fill(ds_datasource, "teams_status")

        Catch excep As Exception
            ' If either fill fails, the form shows the message and closes before any binding or
            ' label code runs.
            sql = "Failed filling of the datastore in ForwardWorkloadForm/ForwardWorkloadForm_Load due to :-" & g_crlf_twice & excep.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try
        ' end of retrieving data/..

        'Call routine to get the forward workload and margin information, Que. it is at module level and hence available here ; Ans. yes
        Call Extract_Forward_Workload_And_Margin(ds_fwdworkload, g_tem_num, g_period_chosen, fw_fm_total_fwdworkload, _
        fw_fm_total_margin)

        'Get what we need from the dataset, called from module level.
        Bindingsource_Ad.DataSource = ds_fwdworkload
        ' The table name and the sort column must match what the extract routine builds, or the
        ' binding fails at run time.
        Bindingsource_Ad.DataMember = "forwardworkloadandmargin"
        Bindingsource_Ad.Sort = "joo_jobnum"

        ' process the data so that we can output the information into the form.

        dr_team_decisions_general = ds_datasource.Tables("teams_decisions_general").Rows(0)
        dr_team_status = ds_datasource.Tables("teams_status").Rows(0)
        lbltsf_initfwdwrk.Text = Format(dr_team_status.Item("tsf_initfwdwrk"), "###,##0")
        lbltsf_workwon.Text = Format(dr_team_status.Item("tsf_workwon"), "###,###,##0")
        lbltsf_fwdwrkafterbidding.Text = Format(dr_team_status.Item("tsf_fwdwrkafterbidding"), "###,###,##0")

        ' For example, a tsf_fwdwrkafterbidding of 1,000,000 minus a job total of 750,000 gives
        ' 250,000 for lbl_actval. The Item value is an Object, so the subtraction relies on late
        ' binding.
        tsf_workwon_minus_actualvalueprogressedintheperiod = dr_team_status.Item("tsf_fwdwrkafterbidding") - fw_fm_total_fwdworkload

        ' The "###,###,##0" format rounds to whole units and always shows at least "0", so
        ' 1234567.6 is displayed as "1,234,568".
        lbl_actval.Text = Format(tsf_workwon_minus_actualvalueprogressedintheperiod, "###,###,##0")
        lbltsf_fwdwrk.Text = Format(dr_team_status.Item("tsf_fwdwrk"), "###,###,##0")
        lblfw_totalfw.Text = Format(fw_fm_total_fwdworkload, "###,###,##0")
        lblfw_totalfm.Text = Format(fw_fm_total_margin, "###,###,##0")
        Me.Text = "Forward Workload and Margin Analysis for period " & g_period_chosen
        ' Set the alignments for the header properly, so I do not have to switch them as per each column's contents
        Dgv_Results.Columns.Item("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("cou_id").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("joo_sizedesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("tji_bid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns.Item("ad_percleft").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns.Item("ad_forwardworkload").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns.Item("ad_remainingcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns.Item("ad_forwardmargin").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight


    End Sub
End Class
