''' <summary>
''' Loads one consultant's details when the form opens. A parameterised query joins
''' consultants_details with countrys for g_cod_num, and the first returned row fills the labels and
''' flag image. The numeric BIM rating is turned into a word. History rows for g_tem_num, TeamCpc
''' and the consultant are bound through Bindingsource_Ad, and g_history_exists decides whether the
''' history panel or the "not used before" panel is shown.
''' </summary>
Public Class EiFrmTemDspIndCon
    Private Sub EiFrmTemDspIndCon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Rebind_Grids_On_New_List(Me)
        Dim Sql As String
        Dim Da1 As OleDb.OleDbDataAdapter
        Dim Ds1 As New DataSet
        Dim Ds_ad As New DataSet
        Dim Dr_Cod As DataRow
        Dim Bimexperience As String

        'Extract data of consultant from cod table
        Try
            ' The join keeps only consultants whose cou_id matches a countrys row, so one query
            ' returns both the profile fields and the country name and flag key.
            Sql = "select cod.*, " & _
                  "       cou.cou_name, " & _
                  "       cou.img_id" & _
                  " from consultants_details as cod, " & _
                  "countrys as cou" & _
                  " where cod.cod_num = ?" & _
                  " and cou.cou_id = cod.cou_id"
            Da1 = New OleDb.OleDbDataAdapter(Sql, Connection)
            ' OleDb matches parameters by position, so this value fills the lone ? placeholder.
            Da1.SelectCommand.Parameters.AddWithValue("?", g_cod_num)
            Da1.Fill(Ds1, "consultants_details")
        Catch ex As Exception
            ' Sql is reused for the error text; closing and Exit Sub keep the rest of the load
            ' from reading an unfilled DataSet.
            Sql = "Failed filling of the datastore in" & _
                  " EiFrmTemDspIndCod/EiFrmTemDspIndCod_Load" & _
                  " due to :-" & g_crlf_twice & _
                  ex.Message
            MsgBox(Sql)
            Me.Close()
            Exit Sub
        End Try

        Dr_Cod = Ds1.Tables("consultants_details").Rows(0)

        lbl_current.Text = UCase(Dr_Cod("cod_name"))
        lblcou_name.Text = (Dr_Cod("cou_name"))
        lblcod_profile.Text = (Dr_Cod("cod_profile"))
        ' For example 3 or 7 both fall to Case Else and show "significant".
        Select Case Dr_Cod("cod_bimrating")
            Case 0
                Bimexperience = "None"
            Case 1
                Bimexperience = "slight"
            Case 2
                Bimexperience = "noticeable"
            Case Else
                Bimexperience = "significant"
        End Select
        lbl_bimexperience.Text = Bimexperience

        'Display the country flag

        Try
            ' If the img_id lookup throws, the flag box is cleared rather than ending the load.
            Pic_country_flag.Image = My.Resources.ResourceManager.GetObject(Dr_Cod("img_id"))
        Catch ex As Exception
            Pic_country_flag.Image = Nothing
        End Try

        'Extract history details
        Call Extract_Consultant_History(Ds_ad, g_tem_num, TeamCpc, g_cod_num, g_history_exists)
        ' The DataSet handed to the history call is shown through its consultanthistory table,
        ' ordered by ad_per.
        Bindingsource_Ad.DataSource = Ds_ad
        Bindingsource_Ad.DataMember = "consultanthistory"
        Bindingsource_Ad.Sort = "ad_per"

        If g_history_exists = True Then
            Pan_History.Visible = True
        Else
            lbl_not_used_before.Text = (Dr_Cod("cod_name")) & _
                                        " has not been used before"
            Pan_Not_Used_Before.Visible = True
        End If

        ' Only the header cells of these seven columns are centred, not their data cells.
        Dgv_Results.Columns("joo_jobnum_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_jobstatus").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joo_bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_sectorexpertiseaffbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_bimexpertiseaffbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_joblocaffbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_perchgbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

End Class
