Public Class EiFrmTemDDCv
   Private Sub CompanyValueForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      Dim datarow As DataRow
      Dim sCommand As String
      Dim dataadapter As System.Data.OleDb.OleDbDataAdapter
      'The OleDbDataAdapter serves as a bridge between a DataSet and Torritro PM database
      Dim oledbcommand As System.Data.OleDb.OleDbCommand
      'Represents an SQL statement or stored procedure to execute against an Torritro PM database.
      Dim dataset As New DataSet()
      'DataSet is an in-memory cache of data retrieved from a Torritro PM database.
      Dim net_chg As Single
      'Get data for the team

      Try
         sCommand = "select * from teams_status where tem_num = ? and tsf_per = ?"
         oledbcommand = New System.Data.OleDb.OleDbCommand(sCommand, Connection)
         ' OleDb parameters bind by position, so these must stay in the order of the ? marks.
         oledbcommand.Parameters.AddWithValue("@tem_num", g_tem_num)
         oledbcommand.Parameters.AddWithValue("@tsf_per", g_period_chosen)
         dataadapter = New System.Data.OleDb.OleDbDataAdapter(oledbcommand)
         dataadapter.Fill(dataset, "teams_status")
      Catch ex As Exception
         sCommand = "Failed filling of the datastore in CompanyValueForm/CompanyValueForm_Load due to :-" +
         g_crlf_twice + ex.Message
         MsgBox(sCommand)
         Me.Close()
         Exit Sub
      End Try

      ' Expects a row for this team and period; only the first is read.
      datarow = dataset.Tables("teams_status").Rows(0)
      lbltsf_initcompvalue.Text = Format(datarow("tsf_initcompvalue"), "###,###,##0")
      lbltsf_divpaid.Text = Format(datarow("tsf_divpaid"), "###,###,##0")
      lbltsf_capbsedepval.Text = Format(datarow("tsf_capbsedepval"), "###,###,##0")
      lbltsf_investbustvalue.Text = Format(datarow("tsf_investbustvalue"), "###,###,##0")
      lbltsf_investredct.Text = Format(datarow("tsf_investredct"), "###,###,##0")
      lbltsf_investret.Text = Format(datarow("tsf_investret"), "###,###,##0")
      lbltsf_opnit.Text = Format(datarow("tsf_opnit"), "###,###,##0")
      ' Net change adds recoveries, investment returns and operating profit, then subtracts
      ' dividends, depreciation and write-offs; e.g. 500 + 200 + 1,000 - 300 - 150 - 50 = 1,200.
      net_chg = datarow("tsf_investbustvalue") + datarow("tsf_investret") + datarow("tsf_opnit") _
                - datarow("tsf_divpaid") - datarow("tsf_capbsedepval") _
                - datarow("tsf_investredct")
      lbl_netchg.Text = Format(net_chg, "###,###,##0")
      ' Current value is shown as stored, not computed from previous value plus net change.
      lbl_curcompval.Text = Format(datarow("tsf_compvalue"), "###,###,##0")
      Me.Text = "Company Value Analysis in period " + CStr(g_period_chosen)
   End Sub
End Class
