' Shows one team's corporation tax figures for the chosen period, using rows from the teams_status
' table instead of datastore ds. On load it fills a DataSet with that team's rows for periods
' above zero, in period order. It binds them to Bindingsource_Tsf for the results grid and copies
' one row's values into the labels. The capital allowance button then reveals a panel that starts
' hidden.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Public Class EiFrmTemDDCorp
    'this form doesn't directly derive its data from datastore ds but instead it uses data from tables loaded from the teams_status table

    Private Sub EiFrmTemDDCorp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        ' Set up DataTables and columns
        Dim dscorp As New DataSet
        Dim strSQLTsf As String
        Dim da_tsf As OleDb.OleDbDataAdapter
        Try
            strSQLTsf = "select * from teams_status" & _
            " where tem_num = ? and tsf_per > 0 order by tsf_per"
            da_tsf = New OleDb.OleDbDataAdapter(strSQLTsf, Connection)
            ' OleDb matches parameters by position, so this value fills the single ? placeholder
            ' whatever name it is given.
            da_tsf.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da_tsf.Fill(dscorp, "teams_status")
        Catch ex As Exception
            Dim strerr As String
            strerr = "Failed filling of the datastore in EiFrmTemDDCorp/EiFrmTemDDCorp_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(strerr)
            ' On a fill error the form closes and exits before any binding or label code runs.
            Me.Close()
            Exit Sub
        End Try
        Bindingsource_Tsf.DataSource = dscorp
        Bindingsource_Tsf.DataMember = "teams_status"
        ' Assumes one row per period numbered from 1, so period 3 reads index 2; a missing period
        ' throws here, outside the Try.
        Dim drtsf As DataRow = dscorp.Tables("teams_status").Rows(g_period_chosen - 1)
        ' "###,##0" groups thousands and still shows a zero value as 0.
        lbltsf_gp.Text = Format(drtsf("tsf_gp"), "###,##0")
        lbltsf_overheadcost.Text = Format(drtsf("tsf_overheadcost"), "###,##0")
        lbltsf_opbit.Text = Format(drtsf("tsf_opbit"), "###,##0")
        lbltsf_capalwused.Text = Format(drtsf("tsf_capalwused"), "###,##0")
        Dim tsf_opbitlesscapalw As Single
        ' With Option Strict Off the two row values are subtracted late-bound, e.g. opbit 50000
        ' less allowance 12000 gives 38000, shown as "38,000".
        tsf_opbitlesscapalw = drtsf("tsf_opbit") - drtsf("tsf_capalwused")
        lbltsf_opbitlesscapalw.Text = Format(tsf_opbitlesscapalw, "###,##0")
        lbltsf_corptaxrate.Text = Format(drtsf("tsf_corptaxrate"), "##0")
        lbltsf_corptaxpaid.Text = Format(drtsf("tsf_corptaxpaid"), "###,##0")
        Me.Text = "Corporation Tax Analysis for period " & g_period_chosen

        '---- Set up Grid Controls
        DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results.Columns("tsf_canwostart").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsf_canwoperadd").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsf_canwoperred").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsf_canwoafterperchg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsf_capalwrate").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsf_canwoafterperchg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsf_canwoafterperchg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsf_canwoafterperchg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' Nothing in this form hides the panel again once it is shown.
    ''' </summary>
    Private Sub Btn_DD_Ca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_DD_Ca.Click
        Pan_CapAllow.Visible = True
    End Sub
End Class
