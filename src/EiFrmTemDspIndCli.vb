' Shows one client's details and history when the form loads. The client row, joined to its
' country, is fetched by the name in g_cli_name and copied into labels. Extract_Client_History
' then fills a second dataset, which is bound to Dgv_Results through Bindingsource_Ad. The history
' and procurement-restriction panels are made visible only when the fetched values call for it.
' g_cli_name and g_tem_num must already hold values before the form loads.
Option Explicit On

Imports System.Data.OleDb

Public Class EiFrmTemDspIndCli

    Private Sub EiFrmTemDspIndCli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        'purpose : load the client details to the panel for viewing

        ' ''''''''''''''''''
        ' Local variables  '
        ' ''''''''''''''''''
        Dim mySqlStr As String
        Dim myData As New DataSet
        Dim myhistoryData As New DataSet
        Dim myDataAd As OleDbDataAdapter
        Dim myData_row As DataRow

        '''''''''''''''''''''''''''''''
        ' Extract the client identity '
        ' from Table client.          '
        '''''''''''''''''''''''''''''''
        Try
            ' OleDb matches a ? placeholder by position, not by name, so the order of the
            ' parameters added below is what counts. Because of the join on cou_id, a client with
            ' no matching country row returns no rows.
            mySqlStr = "select cli.*, " & _
                       "       cou.cou_name, " & _
                       "       cou.img_id " & _
                       "from clients as cli, " & _
                       "countrys as cou " & _
                       "where cli.cli_name = ? and " & _
                       "cou.cou_id = cli.cou_id"
            myDataAd = New OleDbDataAdapter(mySqlStr, Connection)
            myDataAd.SelectCommand.Parameters.AddWithValue("@cli_name", g_cli_name)
            myData.Tables.Add("client_details")
            myDataAd.Fill(myData.Tables("client_details"))

        Catch ex As Exception
            ' mySqlStr is reused to hold the error text. The form closes and the load stops, so no
            ' label is filled after a failed query.
            mySqlStr = "Failed filling of the datastore in EiFrmTemDspIndCli/EiFrmTemDspIndCli_Load due to :-" & _
                        g_crlf_twice & ex.Message
            MsgBox(mySqlStr)
            Me.Close()
            Exit Sub
        End Try

        ' nominate the single row in this table.
        myData_row = myData.Tables("client_details").Rows(0)

        ' pre-load fields with values from table(s).
        lbl_current.Text = UCase(myData_row("cli_name"))
        lblcli_type.Text = myData_row("cli_type")
        lblcou_name.Text = myData_row("cou_name")
        lblcli_jobret.Text = myData_row("cli_jobret")
        lblcli_jobpen.Text = myData_row("cli_jobpen")
        lblcli_jobbonus.Text = myData_row("cli_jobbonus")
        lblcli_jobbonus.Text = myData_row("cli_jobbonus")
        lblcli_procrelper.Text = myData_row("cli_procrelper")
        lblcli_procreldesc.Text = myData_row("cli_procreldesc")
        lblcli_profile.Text = myData_row("cli_profile")

        ' set the client relationship factor and reason for the extract of the historical data
        Call Extract_Client_History(myhistoryData, g_tem_num, g_cli_name, g_client_relationship_factor, _
                        g_client_relationship_desc)
        ' The description is read only after the call, so this panel depends on what
        ' Extract_Client_History leaves in it. Any text other than exactly "No relationship" shows
        ' the panel.
        If g_client_relationship_desc <> "No relationship" Then
            Pan_History.Visible = True
        End If

        ' set the procurement restrictions if appropriate
        If myData_row("cli_procrelimportant") Then
            ' The If converts cli_procrelimportant to Boolean, so a False or zero value leaves
            ' this panel as it was.
            Pan_Client_Restrictions.Visible = True
        End If

        ' display the historical data on the datagridview
        Bindingsource_Ad.DataSource = myhistoryData
        ' myhistoryData starts empty here, so the clienthistory table must be added by
        ' Extract_Client_History for this binding to resolve.
        Bindingsource_Ad.DataMember = "clienthistory"
        ' Rows with joo_jobnum of 9998 or more are hidden. For example, job 9997 shows and job
        ' 9998 does not. The visible rows are ordered by job number, then by ad_jrn.
        Bindingsource_Ad.Filter = "joo_jobnum < 9998"
        Bindingsource_Ad.Sort = "joo_jobnum, ad_jrn"

        ' reset the column header alignemnt
        Dgv_Results.Columns("cli_reldesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Each named column must exist on Dgv_Results. Otherwise the lookup returns Nothing and
        ' the load throws.
        Dgv_Results.Columns("joo_jobnum_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joo_type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joo_bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

End Class
