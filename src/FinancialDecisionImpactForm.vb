' Reads one team's status record for the period in g_period_chosen and shows how its financial
' decisions change its cash account. Two figures add cash and three take it away, and the form
' shows each figure, both totals and their difference. It relies on Connection, g_tem_num and
' g_period_chosen being set before the form loads. Option Strict Off lets the untyped column
' values be added and divided directly.
Option Strict Off
Option Explicit On

Public Class EiFrmTemDDIfd

    Private Sub FinancialDecisionImpactForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Da_databaseTable As OleDb.OleDbDataAdapter
        '------------------------------------------------------------------------------
        '   SUBROUTINE PURPOSE:- To load the form.
        '------------------------------------------------------------------------------
        Dim ds_datastore As New DataSet
        Dim dr_datarecord As DataRow
        Dim l_sqlstring As String
        '
        Dim l_tsf_tsf_addinc As Single
        Dim l_tsf_divperequity As Single
        Dim l_tsf_addexp As Single
        Dim l_tsf_netimpact As Single
        '
        ' --------------------------------------------------------------------------
        '      GET THE TEAM'S STATUS FOR THE CHOSEN PERIOD FROM THE DATASTORE
        '---------------------------------------------------------------------------
        Try
            l_sqlstring = "select * from teams_status where tem_num = ?" & _
                          " and tsf_per = ?"
            Da_databaseTable = New OleDb.OleDbDataAdapter(l_sqlstring, Connection)
            ' OleDb binds the ? markers by position, so these values must be added in the same
            ' order as the markers in the query.
            Da_databaseTable.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            Da_databaseTable.SelectCommand.Parameters.AddWithValue("tsf_per", g_period_chosen)
            Da_databaseTable.Fill(ds_datastore, "teams_status")
        Catch Excep As Exception
            l_sqlstring = "Failed filling of the datastore in FinancialDecisionImpactForm/FinancialDecisionImpactForm_Load" & _
                          " due to :-" & g_crlf_twice & Excep.Message
            MsgBox(l_sqlstring)
            ' On failure the form closes and the routine exits before any label is filled.
            Me.Close()
            Exit Sub
        End Try
        '
        dr_datarecord = ds_datastore.Tables("teams_status").Rows(0)
        lbltsf_redcapbse.Text = Format(dr_datarecord.Item("tsf_redcapbse"), "###,##0")
        lbltsf_investredfd.Text = Format(dr_datarecord.Item("tsf_investredfd"), "###,##0")
        l_tsf_tsf_addinc = dr_datarecord.Item("tsf_redcapbse") + dr_datarecord.Item("tsf_investredfd")
        lbl_addinc.Text = Format(l_tsf_tsf_addinc, "###,##0")
        lbltsf_divpaid.Text = Format(dr_datarecord.Item("tsf_divpaid"), "###,##0")
        ' With zero equity the division is skipped and the percentage stays at 0.0. For example,
        ' 5,000 paid on 200,000 equity shows 2.5.
        If dr_datarecord.Item("tsf_initequity") <> 0 Then _
        l_tsf_divperequity = dr_datarecord.Item("tsf_divpaid") / dr_datarecord.Item("tsf_initequity") * 100
        lbl_divperequity.Text = "(" & Format(l_tsf_divperequity, "##0.0") & "% of equity)"
        lbltsf_inccapbse.Text = Format(dr_datarecord.Item("tsf_inccapbse"), "###,###,##0")
        lbltsf_investincfd.Text = Format(dr_datarecord.Item("tsf_investincfd"), "###,###,##0")
        l_tsf_addexp = dr_datarecord.Item("tsf_divpaid") + _
                       dr_datarecord.Item("tsf_inccapbse") + dr_datarecord.Item("tsf_investincfd")
        lbl_addexp.Text = Format(l_tsf_addexp, "###,##0")
        ' A negative result means the decisions drain cash. For example, 30,000 added against
        ' 45,000 spent shows -15,000.
        l_tsf_netimpact = l_tsf_tsf_addinc - l_tsf_addexp
        lbl_netimpact.Text = Format(l_tsf_netimpact, "###,##0")
        Me.Text = "Impact of Financial Decisions on the Cash Account in Period " & CStr(g_period_chosen)
    End Sub

End Class
