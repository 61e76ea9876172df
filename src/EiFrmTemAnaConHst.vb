''' <summary>
''' Shows a consultant history grid for the current team and fills a details panel for the
''' consultant on the selected row. On load the form fills its DataSet through
''' Extract_Consultant_History and binds the grid to the "consultanthistory" table. Each row entry
''' passes the row index to Setup_Options, which reads that row's cod_num and looks up the matching
''' rows in the same DataSet. The Gradings menu sets a mode flag and then reopens the grading form.
''' </summary>
Public Class EiFrmTemAnaConHst
    Dim m_analysis_data As New DataSet
    Dim m_cod_num As Integer

    Private Sub EiFrmTemAnaConHst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        '------------------------------------
        'Make sure details are up-to-date...
        '------------------------------------

        Extract_Consultant_History(m_analysis_data, g_tem_num, TeamCpc, 0, g_history_exists)

        '-------------------
        'Set up datasource
        '-------------------

        Bindingsource_Ad.DataSource = m_analysis_data
        Bindingsource_Ad.DataMember = "consultanthistory"
        ' Sorting by name and then period keeps each consultant's rows together in time order.
        Bindingsource_Ad.Sort = "cod_name, ad_per"

        '-------------------------
        'Set up column alignment
        '-------------------------

        Dgv_Results.Columns("joo_jobnum_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("cou_id_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joo_bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_jobstatus").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_sectorexpertiseaffbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_bimexpertiseaffbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_joblocaffbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_perchgbldcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter

        Setup_Options(e.RowIndex)

    End Sub


    Private Sub Setup_Options(ByVal p1 As Integer)

        Dim my_row As DataRow
        Dim select_rows() As DataRow

        m_cod_num = Dgv_Results.Item("cod_num", p1).Value
        ' A zero cod_num leaves the panel and labels exactly as they were.
        If m_cod_num = 0 Then Exit Sub

        Pan_Details.Visible = True

        Try

            ' For example, cod_num 7 gives the filter "cod_num = 7", and the rows come back with
            ' the earliest ad_per first.
            select_rows = m_analysis_data.Tables("consultanthistory").Select("cod_num = " & m_cod_num, "ad_per asc")
            ' If no row matches, this index throws and the outer Catch leaves the labels
            ' unchanged.
            my_row = select_rows(0)

            lblcou_name.Text = my_row.Item("cou_name_cod")
            lblcod_bimrating.Text = my_row.Item("cod_bimrating").ToString()
            Try
                ' The resource is looked up by the row's img_id, and any failure here blanks the
                ' flag instead of stopping the label updates.
                Pic_country_flag.Image = My.Resources.ResourceManager.GetObject(my_row.Item("img_id"))
            Catch ex As Exception
                Pic_country_flag.Image = Nothing
            End Try
            lblcod_profile.Text = my_row.Item("cod_profile").ToString()


        Catch ex As Exception

        End Try

    End Sub

    Private Sub Mnu_Gradings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Gradings.Click

        ' The mode flag is set before the grading form is reopened.
        g_mode_string(1, 1) = "CON"

        EiFrmTemAnaGrad.Close()
        ' Setting a default form instance to Nothing makes the next reference create a fresh form,
        ' so Show opens a new one.
        EiFrmTemAnaGrad = Nothing

        EiFrmTemAnaGrad.Show()

    End Sub

End Class
