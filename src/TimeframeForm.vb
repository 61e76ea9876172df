Public Class EiFrmTemIiTf

    Private Sub TimeframeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        ' Loads and displays the timeframe including current period
        'set up dataset, datatable and datafields for timeframe file
        ' load the timeframe from the database to establish rivalry structure

        Dim ls_str As String
        Dim ltb_Temp As DataTable
        Dim lta_temp As System.Data.OleDb.OleDbDataAdapter
        Dim lds_temp As New DataSet
        Dim ldr_temp As DataRow
        Dim ldc_Temp As DataColumn
        Dim lds_Results As New DataSet
        Dim ldr_results As DataRow

        Try
            ' Periods of zero or below are left out, and the ORDER BY sets the row order because
            ' the grid columns cannot be sorted.
            ls_str = "Select * from period where per_per > 0 order by per_per"
            lta_temp = New System.Data.OleDb.OleDbDataAdapter(ls_str, EiModSubsPm.Connection)
            lta_temp.Fill(lds_temp, "period")
        Catch ex As Exception
            ls_str = "Failed filling of the datastore in TimeframeForm/TimeframeForm_Load" & _
                           " due to :-" & EiModSubsPm.g_crlf_twice & ex.Message
            MsgBox(ls_str)
            Me.Close()
            Exit Sub
        End Try

        ltb_Temp = lds_Results.Tables.Add("timeframe")
        ' These column names must match the DataPropertyName of the designer's grid columns,
        ' because AutoGenerateColumns is off and an unmatched name leaves its column blank.
        ldc_Temp = ltb_Temp.Columns.Add("per_per", GetType(Integer))
        ldc_Temp.DefaultValue = 0
        ldc_Temp = ltb_Temp.Columns.Add("per_status", GetType(String))
        ldc_Temp.DefaultValue = ""
        ldc_Temp = ltb_Temp.Columns.Add("per_yearqtr", GetType(String))
        ldc_Temp.DefaultValue = ""
        ldc_Temp = ltb_Temp.Columns.Add("ad_curper", GetType(String))
        ldc_Temp.DefaultValue = ""
        ldc_Temp = ltb_Temp.Columns.Add("ad_whoisincharge", GetType(String))
        ldc_Temp.DefaultValue = ""
        ldc_Temp = ltb_Temp.Columns.Add("ad_rivalcompforwork", GetType(String))
        ldc_Temp.DefaultValue = ""

        For Each ldr_temp In lds_temp.Tables("period").Rows

            ' add main table rows to the results dataset
            ldr_results = ltb_Temp.NewRow
            ldr_results("per_per") = ldr_temp("per_per")
            ldr_results("per_status") = ldr_temp("per_status")
            ldr_results("per_yearqtr") = ldr_temp("per_yearqtr")

            ' flag the current period and find out which management team is in charge for the given period
            If ldr_temp("per_per") - TeamCpc = 0 Then
                ' Only the row whose period equals TeamCpc gets "Yes"; every other row keeps the
                ' empty default.
                ldr_results("ad_curper") = "Yes"
            End If
            ' Periods 1 to 4 belong to the previous team, so period 4 shows "Previous" and period
            ' 5 shows "Current".
            If ldr_temp("per_per") <= 4 Then
                ldr_results("ad_whoisincharge") = "Previous management team"
            Else
                ldr_results("ad_whoisincharge") = "Current management team"
            End If

            ' Find out who is competing for market work
            If ldr_temp("per_per") <= g_ctly Then
                ' Periods up to and including g_ctly face simulated rivals, and later periods face
                ' other teams.
                ldr_results("ad_rivalcompforwork") = "Computer simulated rival companies"
            Else
                ldr_results("ad_rivalcompforwork") = "Other teams in the competition"
            End If

            ' Add the rows to the results table
            ltb_Temp.Rows.Add(ldr_results)
        Next ldr_temp

        ' set datasource of bindingsource
        Bindingsource_Tf.DataSource = lds_Results
        ' This must name the table added above as "timeframe".
        Bindingsource_Tf.DataMember = "timeframe"

        ' centre the header cells of the period columns
        DGV_Results.Columns("per_per").HeaderCell.Style.Alignment = _
                                DataGridViewContentAlignment.MiddleCenter
        ' This overrides the MiddleLeft header style set in the designer.
        DGV_Results.Columns("ad_curper").HeaderCell.Style.Alignment = _
                                DataGridViewContentAlignment.MiddleCenter

    End Sub
    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                        Mnu_Help_Som.Click

        'Opens the enginuity_xxx file in the default browser according  
        ' to which menu item is selected.

        Dim tsmi As ToolStripDropDownItem
        Dim ls_pdf_str As String
        Dim ls_Error As String
        Dim lex_Exc As Exception

        tsmi = sender

        ' The file is chosen by the sender's Name, so a new menu item needs its own Case here.
        Select Case tsmi.Name

            Case "Mnu_Help_Som"
                ls_pdf_str = "timeframe.pdf"

        End Select

        ls_pdf_str = "http://www.simdocs.example/documentation/tutorials/enginuity_tutorial_" & _
                            ls_pdf_str

        Try
            System.Diagnostics.Process.Start(ls_pdf_str)

        Catch lex_Exc
            ls_Error = "Could not start the default browser"
            MsgBox(ls_Error)
        End Try


    End Sub
End Class
