''' <summary>
''' Displays project manager history for the team in g_tem_num in a grid, and fills a detail panel
''' for the person on whichever row the user enters. On load, the history is extracted into a
''' DataSet that the form keeps, and that DataSet is bound to the grid through a binding source. The
''' row-enter handler then queries the same DataSet by person number, so it relies on the load
''' having filled it first. A menu item sets a global mode and opens a fresh grading form.
''' </summary>
Public Class EiFrmTemAnaPrjHst

    ''' <summary>
    ''' Filled once on load and then queried on every row change; the grid and the detail panel both
    ''' read the projectmanagerhistory table in it.
    ''' </summary>
    Dim m_analysis_data As New DataSet
    Dim m_prd_num As Integer

    '     *****************************************************
    '     *** SUB EiFrmTemAnaPrjHst_Load
    '     *****************************************************
    Private Sub EiFrmTemAnaPrjHst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        '*****************************
        '*** Extract project manager history for TEM and CPC
        '*****************************
        Extract_Project_Manager_History(m_analysis_data, g_tem_num, TeamCpc, 0, g_history_exists)

        '*****************************
        '*** Define data source for data grid view
        '*****************************
        Bindingsource_Ad.DataSource = m_analysis_data
        Bindingsource_Ad.DataMember = "projectmanagerhistory"
        ' Sorting by name, then period, keeps each person's rows together in time order within the
        ' grid.
        Bindingsource_Ad.Sort = "prd_name, ad_per"

        '*****************************
        '*** Centralise headers
        '*****************************
        Dgv_Results.Columns("ad_per_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_status").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joo_jobnum_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("cou_id_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joo_sectshort").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joo_bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_basicperf").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_affecttime").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_bonuspaid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_affectbonus").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_affectjobloc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_affecttakingover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_overallperf").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("ad_reasonforleaving").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    '     *****************************************************
    '     *** SUB Dgv_Results_RowEnter
    '     *****************************************************
    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter

        Dim row As DataRow         'array to read from m_analysis_data
        Dim expression As String   'condition for array row selection
        Dim rows() As DataRow      'array for m_analysis_data rows matching selection
        Dim exc As Exception

        ' Holds the person number of the row just entered, which is the key for the detail lookup.
        m_prd_num = Dgv_Results.Item("prd_num", e.RowIndex).Value
        ' A zero number means there is no person to show, so the detail labels keep their previous
        ' values.
        If m_prd_num = 0 Then Exit Sub

        Try

            ' For a person number of 42 the filter is "prd_num = 42". Because the rows are sorted
            ' ascending by ad_per, rows(0) is that person's earliest period.
            expression = "prd_num = " & m_prd_num
            rows = m_analysis_data.Tables("projectmanagerhistory").Select(expression, "ad_per asc")

            ' If no row matches, this index throws and the outer Catch swallows it, leaving every
            ' label unchanged.
            row = rows(0)

            'Set data to be displayed from first row
            lblcou_name.Text = row.Item("cou_name_prd")
            lblprd_age.Text = row.Item("prd_age").ToString()
            lblprd_qualifications.Text = row.Item("prd_qualifications").ToString()
            lblprd_salary.Text = row.Item("prd_salary").ToString()

            Try
                ' img_id is used as a resource name. Any failure clears the picture so that the
                ' previous person's flag is not left showing.
                Pic_country_flag.Image = My.Resources.ResourceManager.GetObject(row("img_id"))
            Catch exc
                Pic_country_flag.Image = Nothing
            End Try

            lblprd_profile.Text = row.Item("prd_profile")

        Catch exc
        End Try

    End Sub

    '     ***********************************************************************************
    '     *** SUB Mnu_Gradings_Click
    '     ***********************************************************************************
    Private Sub Mnu_Gradings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Gradings.Click

        g_mode_string(1, 1) = "PRJ"

        'close and reopen grading form
        EiFrmTemAnaGrad.Close()
        ' Setting the default instance to Nothing discards it, so the next line's Show creates a
        ' new grading form that starts with the "PRJ" mode already set.
        EiFrmTemAnaGrad = Nothing
        EiFrmTemAnaGrad.Show()

    End Sub


End Class
