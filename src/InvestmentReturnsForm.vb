' Shows one team's investment returns for the chosen period. On load it fills a single DataSet
' with two tables, using parameterized OleDb queries keyed by g_tem_num and g_period_chosen. It
' then binds the investments table to the grid and shows the period's total investment return from
' the status table. A failed query reports its message and closes the form before any binding
' happens.
Imports System.Data.OleDb
Public Class EiFrmTemDDIr
    Private Sub InvestmentReturnsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        'It shows the returns in a single period
        Dim lds_Ti As New DataSet
        Dim lobj_DataAdapterTi As OleDbDataAdapter
        Dim lobj_DataAdapterTsf As OleDbDataAdapter

        Dim lrow_tsf As DataRow

        Dim strsql_str As String

        Try
            ' Lists only investments with a nonzero requested value, joined to their names and
            ' sorted by name.
            strsql_str = "select ti.ti_reqvalue, " & _
                "        ti.ti_return, " & _
                "        ti.ti_retvalue, " & _
                "       inv.inv_name " & _
                "from teams_investments as ti, " & _
                    "investments as inv " & _
                "where ti.tem_num = ? " & _
                    "and ti.ti_per = ? " & _
                    "and ti.ti_reqvalue <> 0 " & _
                    "and inv.inv_num = ti.inv_num " & _
                "order by inv.inv_name"

            lobj_DataAdapterTi = New OleDbDataAdapter(strsql_str, Connection)
            ' OleDb binds ? placeholders by position, not by name, so these parameters must stay
            ' in the same order as the ? marks: team, then period.
            lobj_DataAdapterTi.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            lobj_DataAdapterTi.SelectCommand.Parameters.AddWithValue("@ti_per", g_period_chosen)
            lobj_DataAdapterTi.Fill(lds_Ti, "teams_investments")

            strsql_str = "select * " & _
                         "from teams_status " & _
                         "where tem_num = ? " & _
                            "and tsf_per = ?"

            lobj_DataAdapterTsf = New OleDbDataAdapter(strsql_str, Connection)
            lobj_DataAdapterTsf.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            lobj_DataAdapterTsf.SelectCommand.Parameters.AddWithValue("@tsf_per", g_period_chosen)

            ' Both tables are filled into the same DataSet, so the binding source and the status
            ' row below read from one load.
            lobj_DataAdapterTsf.Fill(lds_Ti, "teams_status")

        Catch ex As Exception
            strsql_str = "Failed filling of the datastore in InvestmentReturnsForm/InvestmentReturnsForm_Load " & _
                         "due to :-" & g_crlf_twice & _
                         ex.Message
            MsgBox(strsql_str)
            Me.Close()
            Exit Sub
        End Try

        Bindingsource_Ti.DataSource = lds_Ti
        Bindingsource_Ti.DataMember = "teams_investments"

        ' Expects at least one teams_status row for this team and period; only the first is used.
        lrow_tsf = lds_Ti.Tables("teams_status").Rows(0)

        ' The value is rounded and grouped, so 1234567.6 shows as "1,234,568" and zero shows as
        ' "0".
        lbltsf_investret.Text = Format(lrow_tsf("tsf_investret"), "###,##0")

        Me.Text = "Investment returns in period " & g_period_chosen

        DGV_Results.Columns("ti_reqvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ti_return").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ti_retvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
End Class
