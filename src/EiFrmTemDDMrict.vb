Imports System.Data.OleDb
Public Class EiFrmTemDDMrict

    Dim m_jobnum As Int32

    Private Sub EiFrmTemDDMrict_Load(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                    Handles Me.Load
        Rebind_Grids_On_New_List(Me)
        'Need two datasets as using two tables returns too much information.
        'First one is to hold the teams_investments infromation and the second will hold form data 
        Dim data_set_one As New DataSet
        Dim data_set_two As New DataSet
        Dim datarow_one, datarow_two As DataRow
        Dim sqlstmtdl As String
        Dim dad_one As OleDbDataAdapter

        Try
            'Need to get the teams_investment information 
            sqlstmtdl = "select ti.*, inv.inv_name from teams_investments as ti, investments as inv where ti.tem_num = ?" & _
            " and ti.ti_per = ? and ti.ti_goesbust and ti.ti_bustvalue <> 0" & _
            " and inv.inv_num = ti.inv_num order by inv.inv_name"
            dad_one = New OleDbDataAdapter(sqlstmtdl, Connection)
            ' OleDb ignores parameter names and binds them by position, so these must be added in
            ' the same order as the ? marks: team first, then period.
            dad_one.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            dad_one.SelectCommand.Parameters.AddWithValue("ti_per", g_period_chosen)
            dad_one.Fill(data_set_one, "teams_investments")

        Catch excep As Exception
            sqlstmtdl = "Failed filling of the datastore in EiFrmTemDDMrict/EiFrmTemDDMrict_Load due to :-" _
            & g_crlf_twice & excep.Message
            MsgBox(sqlstmtdl)
            Me.Close()
            ' Exit Sub stops the grid being built after the form has been closed.
            Exit Sub
        End Try
        'Initialise the new data source to hold the details that will be displayed on the form/datagrid.
        'As the datasource is being defined using code and not by visual studio a check was made that
        '"Forms" (i.e only objects that are going to be used) were being used and not "DataSets".
        Dim dtab As DataTable
        Dim dcol As DataColumn

        dtab = data_set_two.Tables.Add("investmentsceasetradinganalysis")
        ' These column names must match the grid columns' DataPropertyName, because the grid does
        ' not generate its own columns.
        dcol = dtab.Columns.Add("ad_invname", GetType(String))
        dcol.DefaultValue = ""
        dcol = dtab.Columns.Add("ad_moneyrecovered", GetType(String))
        dcol.DefaultValue = ""
        dcol = dtab.Columns.Add("ad_details", GetType(String))
        dcol.DefaultValue = ""

        For Each datarow_one In data_set_one.Tables("teams_investments").Rows
            'Add a new form row
            datarow_two = dtab.NewRow()
            datarow_two("ad_invname") = datarow_one("inv_name")
            ' Stored as preformatted text with thousands separators and no decimals, e.g. 12345.6
            ' becomes "12,346".
            datarow_two("ad_moneyrecovered") = Format(datarow_one("ti_bustvalue"), "###,##0")
            Dim perc_recovered As Single
            ' Whole-number percentage of the required value, e.g. 2,500 recovered of 10,000 gives
            ' 25. Math.Round rounds halves to even, so 12.5 shows as 12.
            perc_recovered = Math.Round(((datarow_one("ti_bustvalue") / datarow_one("ti_reqvalue")) * 100), 0)
            sqlstmtdl = perc_recovered & " % of the investment value of " _
            & Format(datarow_one("ti_reqvalue"), "###,##0")
            datarow_two("ad_details") = sqlstmtdl
            dtab.Rows.Add(datarow_two)
        Next

        'Add data to the user interface i.e. the datagrid
        Bindingsource_Ad.DataSource = data_set_two
        ' This must match the table name added above.
        Bindingsource_Ad.DataMember = "investmentsceasetradinganalysis"
        'Set form heading to current period displayed
        Me.Text = "Money recovered from Investments that Cease Trading in Period " & g_period_chosen
        'Align some columns to the right for aesthetic reasons and it reads better
        DGV_Results.Columns("ad_moneyrecovered").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
End Class
