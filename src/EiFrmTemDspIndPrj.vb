Public Class EiFrmTemDspIndPrj

    Private Sub EiFrmTemDspIndPrj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        '---------------
        'stage 1        : Set up the values for the Project Manager and display them to the user
        '-------------------------------------------------------------------------
        Dim sql As String
        Dim da As System.Data.OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim ds1 As New DataSet
        '----------------------
        '
        'Stage 1  -  Set up the recordset which will eventually be used to load the project manager details page
        '----------------------------------------------------------------------------------------
        Try
            ' The inner join gives no row when prd.cou_id has no matching country. The Rows(0)
            ' read below needs one row for g_prd_num.
            sql = "select prd.*, " & _
                  "       cou.cou_name, " & _
                  "       cou.img_id" & _
                  " from project_managers_details as prd, countrys as cou" & _
                  " where prd.prd_num = " & g_prd_num & _
                  " and cou.cou_id = prd.cou_id"

            da = New System.Data.OleDb.OleDbDataAdapter(sql, Connection)
            da.Fill(ds, "project_managers_details")
        Catch ex As Exception
            sql = "Failed filling of the datastore in EiFrmTemDspIndPrj/EiFrmTemDspIndPrj_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try
        '
        'now set up the datarow for simplicity of reference and set up the page
        '
        Dim dr As DataRow = ds.Tables("project_managers_details").Rows(0)
        '
        'set up the information on the page
        '
        lbl_current.Text = UCase(dr("prd_name"))
        lblcou_name.Text = dr("cou_name")
        lblprd_age.Text = dr("prd_age")
        lblprd_qualifications.Text = dr("prd_qualifications")
        ' Whole units with thousands separators, so 45000 shows as "45,000" and 1234.6 as "1,235".
        lblprd_salary.Text = Format(dr("prd_salary"), "###,##0")
        Try
            ' The flag is looked up by img_id in the project resources. A failed lookup leaves the
            ' box empty rather than stopping the load.
            Pic_country_flag.Image = My.Resources.ResourceManager.GetObject(dr("img_id"))
        Catch ex As Exception
            Pic_country_flag.Image = Nothing
        End Try
        lblprd_profile.Text = dr("prd_profile")
        '---------------------------------------------------------
        '
        'Now extract the history for the project manager and put into a dataset which we bind back from
        '
        '---------------------------------------------------------
        'if this is a duplicate then extract the history for the project manager from which it is a duplicate
        '
        Dim prd_num As Integer = g_prd_num
        ' Only in this case is a duplicate's history taken from the manager it was copied from,
        ' prd_dupfrom; otherwise the manager's own number is used.
        If g_compstat = 3 And TeamCpc = g_ctly + 1 And dr("prd_duplicate") Then prd_num = dr("prd_dupfrom")
        ' The panel choice further down reads g_history_exists after this call.
        Call Extract_Project_Manager_History(ds1, g_tem_num, TeamCpc, prd_num, g_history_exists)

        '
        'Having extracted the data, now bind the source data
        '
        Bindingsource_Ad.DataSource = ds1             'set up the dataset as the main datasource
        ' The table name must match what Extract_Project_Manager_History builds. The grid columns
        ' bind by DataPropertyName, and the filter and sort below need an ad_per column, which the
        ' grid never shows.
        Bindingsource_Ad.DataMember = "projectmanagerhistory"    'the data is held in the table "projectmanagerhistory"
        '
        '-----------------------------------------------------
        'Apply filters if only latest one to be included as in individual page
        '-----------------------------------------------------
        '
        Bindingsource_Ad.Filter = "ad_per <> 9999"
        '
        'sort out the sort order
        '
        Bindingsource_Ad.Sort = "ad_per"

        '
        'set up the headers
        '
        Dgv_Results.Columns.Item("ad_per_disp").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ' The grid's header default is MiddleLeft, so these centre all headers except Sector and
        ' Expectation level, which stay left.
        Dgv_Results.Columns.Item("ad_status").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("joo_jobnum_disp").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("cou_id_job").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("joo_bimmodelused").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_basicperf").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_affecttime").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_bonuspaid").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_affectbonus").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_affectjobloc").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_affecttakingover").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_overallperf").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns.Item("ad_reasonforleaving").HeaderCell.Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter

        '
        If g_history_exists Then
            ' Both panels sit at the same spot, so exactly one of them is made visible.
            Pan_History.Visible = True
        Else
            lbl_not_used_before.Text = dr("prd_name") & " has not been used before"
            Pan_Not_Used_Before.Visible = True
        End If
        '---------------------------------------------------
        'Display if cloned from another estimate
        '---------------------------------------------------
        If dr("prd_duplicate") Then Lbl_cloned_from.Visible = True

    End Sub


End Class
