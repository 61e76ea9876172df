''' <summary>
''' Loads the overhead analysis for the current team number and chosen period when the form opens.
''' Two parameterised queries fill one DataSet: the overhead items, with a total cost and total
''' staff computed for each item, and the team status row. The overhead table becomes the binding
''' source's data, and the status row's cost figures are formatted into labels. If either query
''' fails, the user sees the error and the form closes before any binding or label code runs.
''' </summary>
Public Class EiFrmTemDDOvh
    Private Sub OverheadAnalysisForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Rebind_Grids_On_New_List(Me)
        'In addition select summation of last 4 columns
        'to give cost per overhead item and grand total cost for that overhead item

        Dim l_cmdstring As String
        Dim l_dset As New DataSet, l_drow As DataRow
        Dim l_adapter_ohd As OleDb.OleDbDataAdapter, l_adapter_tsf As OleDb.OleDbDataAdapter

        Try
            ' Each returned row gets totalcost, the sum of four cost columns (for example 100 + 20
            ' + 5 + 50 = 175), and totalstaff, company plus agency staff. A NULL in any summed
            ' column makes that total NULL. Rows with item number 0 are excluded, and the rest are
            ' ordered by item number.
            l_cmdstring = "select *, " & _
                " (tsfo_ovhcompstaffcost + " & _
                " tsfo_ovhcomprecruittraincost + " & _
                " tsfo_ovhcomppayoffcost + " & _
                " tsfo_ovhagencost) " & _
                "as [totalcost]," & _
                " (tsfo_ovhcompnumstaff + tsfo_ovhagennumstaff) " & _
                "as [totalstaff]" & _
                " from teams_status_overheads" & _
                " where tem_num = ?" & _
                " and tsfo_per = ?" & _
                " and tsfo_ohno <> 0" & _
                " order by tsfo_ohno"
            l_adapter_ohd = New OleDb.OleDbDataAdapter(l_cmdstring, Connection)
            ' OLE DB parameters are matched by position, not by name, so values must be added in
            ' the same order as the ? marks: team number, then period.
            l_adapter_ohd.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            l_adapter_ohd.SelectCommand.Parameters.AddWithValue("?", g_period_chosen)
            l_adapter_ohd.Fill(l_dset, "teams_status_overheads")

            l_cmdstring = "select * from teams_status where tem_num = ?" & _
                         " and tsf_per = ?"
            l_adapter_tsf = New OleDb.OleDbDataAdapter(l_cmdstring, Connection)
            l_adapter_tsf.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            l_adapter_tsf.SelectCommand.Parameters.AddWithValue("?", g_period_chosen)
            ' Both tables go into the same DataSet under separate names, which the binding source
            ' and the status-row lookup below rely on.
            l_adapter_tsf.Fill(l_dset, "teams_status")

        Catch exc_excep As Exception 'error catching on dataload
            ' The error text is built in the command-string variable and shown to the user. Exit
            ' Sub stops the binding code from running on a partly filled DataSet.
            l_cmdstring = "Failed filling of the datastore in OverheadAnalysisForm/OverheadAnalysisForm_Load due to :-" & _
                            g_crlf_twice & exc_excep.Message
            MsgBox(l_cmdstring)
            Me.Close()
            Exit Sub
        End Try

        Bindingsource_Tsfo.DataSource = l_dset
        Bindingsource_Tsfo.DataMember = "teams_status_overheads"
        ' Only the first status row for this team and period is used, and any further rows are
        ' ignored.
        l_drow = l_dset.Tables("teams_status").Rows(0)
        ' With "###,##0" the value gets thousands separators and no decimals, so 1234567.4 shows
        ' as "1,234,567".
        lbltsf_proccost.Text = Format(l_drow.Item("tsf_proccost"), "###,##0")
        lbltsf_ilpcost.Text = Format(l_drow.Item("tsf_ilpcost"), "###,##0")
        lbltsf_ipmpcost.Text = Format(l_drow.Item("tsf_ipmpcost"), "###,##0")
        lbltsf_eprcost.Text = Format(l_drow.Item("tsf_eprcost"), "###,##0")
        lbltsf_overheadcost.Text = Format(l_drow.Item("tsf_overheadcost"), "###,##0")
        Me.Text = "Overhead Analysis for period " & g_period_chosen

        'to right align numbers in headers
        DGV_Results.Columns("tsfo_ovhdesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhcompnumnew").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhcompnumpayoff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhcompnumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhagennumstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        ' The totalstaff and totalcost columns come only from the computed fields in the overhead
        ' query.
        DGV_Results.Columns("totalstaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhcompstaffcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhcomprecruittraincost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhcomppayoffcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("tsfo_ovhagencost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("totalcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
End Class
