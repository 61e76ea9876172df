Public Class EiFrmTemAnaWe
    Private m_dataset_db As DataSet = New DataSet
    Private m_setup_filters As Boolean

    Private Sub EiFrmTemAnaWe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        Dim cmd_string As String
        Dim var_adapter As OleDb.OleDbDataAdapter
        Dim var_datatable As DataTable
        Dim var_dataview As DataView
        Dim mode_string As String
        Dim field_string As String
        Dim where_master_string As String
        Dim where_values As List(Of Object) = New List(Of Object)
        Dim row As DataRow
        Dim value_string As String

        Try
            'Obtain the data
            cmd_string = "select twe.*, per.per_status, per.per_yearqtr " & _
                         "from " & _
                         "       teams_world_events as twe, " & _
                         "       period as per " & _
                         "where " & _
                         "       tem_num = ? and " & _
                         "       per.per_per = twe.twe_per "
            var_adapter = New OleDb.OleDbDataAdapter(cmd_string, Connection)
            ' OLE DB matches "?" parameters by position, so the "?" name is only a placeholder.
            var_adapter.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            ' The table name must stay "teams_world_events", because the binding source DataMember
            ' uses it.
            var_adapter.Fill(m_dataset_db, "teams_world_events")

        Catch ex As Exception
            ' On failure the form closes before any filter is set up.
            cmd_string = "Failed filling of the datastore in WorldEventsForm/EiFrmTemAnaWe_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(cmd_string)
            Me.Close()
            Exit Sub

        End Try

        'Set up the filters
        m_setup_filters = True
        ' This clause starts at "from" so each filter query below can put its own select column in
        ' front. Its "?" markers are positional, so where_values must hold the values in the same
        ' order as the markers.
        where_master_string = "from teams_world_events " & _
                              "where tem_num = ? and " & _
                              "we_num <> 0 "
        where_values.Add(g_tem_num)

        'Add the fixed filters to the master where clause
        For mode_ind As Integer = 1 To 4
            mode_string = g_mode_string(mode_ind, 1)
            If mode_string = "FIXED" Then
                field_string = g_mode_string(mode_ind, 2)
                If field_string = "[ALL]" Then
                    'do nothing here
                ElseIf mode_ind = 3 AndAlso field_string = "None" Then
                    where_master_string = where_master_string & "and joo_jobnum = 0 "
                Else
                    Select Case mode_ind
                        Case 1
                            cmd_string = "and twe_per = ? "
                            where_values.Add(g_mode_string(1, 2))
                        Case 2
                            cmd_string = "and twe_impactcat = ? "
                            where_values.Add(g_mode_string(2, 2))
                        Case 3
                            cmd_string = "and joo_jobnum = ? "
                            where_values.Add(g_mode_string(3, 2))
                        Case 4
                            cmd_string = "and twe_impactnature = ? "
                            where_values.Add(g_mode_string(4, 2))
                    End Select
                    where_master_string = where_master_string + cmd_string
                End If
            End If
        Next

        'set up the twe_per filter
        mode_string = g_mode_string(1, 1)
        If mode_string = "CHOICE" Then
            'The filter is variable at the period level
            'Set the list to [All] or actual values
            Cmb_Filter_Period.Items.Add("[ALL]")
            cmd_string = "select twe_per " & where_master_string & _
                         "group by twe_per"
            var_adapter = New OleDb.OleDbDataAdapter(cmd_string, Connection)
            Add_Parameters(var_adapter, where_values)
            var_adapter.Fill(m_dataset_db, "filter_period")
            var_dataview = New DataView(m_dataset_db.Tables("filter_period"))

            ' The True argument gives a distinct copy of the single column.
            var_datatable = var_dataview.ToTable(True, "twe_per")
            For Each row In var_datatable.Rows
                Cmb_Filter_Period.Items.Add(row("twe_per"))
                value_string = row("twe_per")
                ' The row value is converted to a string so it can be compared with the stored
                ' mode value. A match preselects that entry, and no match leaves the index at -1.
                If value_string = g_mode_string(1, 2) Then
                    Cmb_Filter_Period.SelectedIndex = Cmb_Filter_Period.Items.IndexOf(row("twe_per"))
                End If
            Next
        ElseIf mode_string = "FIXED" Then
            Cmb_Filter_Period.Items.Add(g_mode_string(1, 2))
        End If

        'set up the twe_impactcat filter
        mode_string = g_mode_string(2, 1)
        If mode_string = "CHOICE" Then
            'The filter is variable at the category level
            'Set the list to [All] or actual values
            Cmb_Filter_Category.Items.Add("[ALL]")
            cmd_string = "select twe_impactcat " & where_master_string & _
                         "group by twe_impactcat"
            var_adapter = New OleDb.OleDbDataAdapter(cmd_string, Connection)
            Add_Parameters(var_adapter, where_values)
            var_adapter.Fill(m_dataset_db, "filter_category")
            var_dataview = New DataView(m_dataset_db.Tables("filter_category"))

            var_datatable = var_dataview.ToTable(True, "twe_impactcat")
            For Each row In var_datatable.Rows
                Cmb_Filter_Category.Items.Add(row("twe_impactcat"))
                value_string = row("twe_impactcat")
                If value_string = g_mode_string(2, 2) Then
                    Cmb_Filter_Category.SelectedIndex = Cmb_Filter_Category.Items.IndexOf(row("twe_impactcat"))
                End If
            Next
        ElseIf mode_string = "FIXED" Then
            Cmb_Filter_Category.Items.Add(g_mode_string(2, 2))
        End If

        'set up the joo_jobnum filter
        mode_string = g_mode_string(3, 1)
        If mode_string = "CHOICE" Then
            'The filter is variable at the job level
            'Set the list to [All] or actual values
            Cmb_Filter_Job.Items.Add("[ALL]")
            cmd_string = "select joo_jobnum " & where_master_string & _
                         "group by joo_jobnum"
            var_adapter = New OleDb.OleDbDataAdapter(cmd_string, Connection)
            Add_Parameters(var_adapter, where_values)
            var_adapter.Fill(m_dataset_db, "filter_job")
            var_dataview = New DataView(m_dataset_db.Tables("filter_job"))

            var_datatable = var_dataview.ToTable(True, "joo_jobnum")
            For Each row In var_datatable.Rows
                ' Job 0 is listed as "None", and Display_Data turns "None" back into joo_jobnum =
                ' 0.
                If row("joo_jobnum") = 0 Then
                    Cmb_Filter_Job.Items.Add("None")
                Else
                    Cmb_Filter_Job.Items.Add(row("joo_jobnum"))
                End If
                value_string = row("joo_jobnum")
                If value_string = g_mode_string(3, 2) Then
                    Cmb_Filter_Job.SelectedIndex = Cmb_Filter_Job.Items.IndexOf(row("joo_jobnum"))
                End If
            Next
        ElseIf mode_string = "FIXED" Then
            Cmb_Filter_Job.Items.Add(g_mode_string(3, 2))
        End If

        'set up the twe_impactnature filter
        mode_string = g_mode_string(4, 1)
        If mode_string = "CHOICE" Then
            'The filter is variable at the nature level
            'Set the list to [All] or actual values
            Cmb_Filter_Nature.Items.Add("[ALL]")
            cmd_string = "select twe_impactnature " & where_master_string & _
                         "group by twe_impactnature"
            var_adapter = New OleDb.OleDbDataAdapter(cmd_string, Connection)
            Add_Parameters(var_adapter, where_values)
            var_adapter.Fill(m_dataset_db, "filter_nature")
            var_dataview = New DataView(m_dataset_db.Tables("filter_nature"))

            var_datatable = var_dataview.ToTable(True, "twe_impactnature")
            For Each row In var_datatable.Rows
                Cmb_Filter_Nature.Items.Add(row("twe_impactnature"))
                value_string = row("twe_impactnature")
                If value_string = g_mode_string(4, 2) Then
                    Cmb_Filter_Nature.SelectedIndex = Cmb_Filter_Nature.Items.IndexOf(row("twe_impactnature"))
                End If
            Next
        ElseIf mode_string = "FIXED" Then
            Cmb_Filter_Nature.Items.Add(g_mode_string(4, 2))
        End If

        'Set up choices to ALL if fixed
        If Cmb_Filter_Period.SelectedIndex = -1 Then
            ' With no preselection, index 0 is "[ALL]" in CHOICE mode or the single fixed value in
            ' FIXED mode.
            Cmb_Filter_Period.SelectedIndex = 0
        End If
        If Cmb_Filter_Category.SelectedIndex = -1 Then
            Cmb_Filter_Category.SelectedIndex = 0
        End If
        If Cmb_Filter_Job.SelectedIndex = -1 Then
            Cmb_Filter_Job.SelectedIndex = 0
        End If
        If Cmb_Filter_Nature.SelectedIndex = -1 Then
            Cmb_Filter_Nature.SelectedIndex = 0
        End If

        'Set up the binding source
        m_setup_filters = False
        ' The data is bound only after the filters are built. Display_Data is then called once by
        ' hand, because the flag held back the earlier SelectedIndexChanged events.
        Bindingsource_twe.DataSource = m_dataset_db
        Bindingsource_twe.DataMember = "teams_world_events"

        'Display the data
        Display_Data()

        'Formatting
        'makes the column headers centre aligned
        Dgv_Results.Columns("PeriodColumn").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' The header alignment is set here to match the centred cells of these columns.
        Dgv_Results.Columns("JobColumn").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("twe_impactcat").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("twe_impactnature").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    Private Sub Add_Parameters(ByVal p_adapter As OleDb.OleDbDataAdapter, ByVal p_values As List(Of Object))
        For Each param_value As Object In p_values
            p_adapter.SelectCommand.Parameters.AddWithValue("?", param_value)
        Next
    End Sub

    ''' <summary>
    ''' This rebuilds the binding source filter from the four combo texts. It hides the details
    ''' panel until a row is shown again.
    ''' </summary>
    Private Sub Display_Data()
        Dim where_string As String
        Dim period_filter As String
        Dim category_filter As String
        Dim job_filter As String
        Dim nature_filter As String

        'Hide the details panel
        Pan_Details.Visible = False

        ' The filter is a DataView expression, not SQL, and it keeps the same we_num <> 0 rule as
        ' the queries.
        where_string = "we_num <> 0 "

        'Add the where conditions for the period filter
        period_filter = Cmb_Filter_Period.Text
        If period_filter = "[ALL]" Then
            'Do nothing
        Else
            ' Period and job texts go in unquoted and compare as numbers, while category and
            ' nature are quoted as text. For example, period 3 and category M give "we_num <> 0
            ' and twe_per = 3 and twe_impactcat = 'M' ".
            where_string = where_string & "and twe_per = " & Cmb_Filter_Period.Text & " "
        End If

        'Add the where conditions for the category filter
        category_filter = Cmb_Filter_Category.Text
        If category_filter = "[ALL]" Then
            'Do nothing
        Else
            where_string = where_string & "and twe_impactcat = '" & Cmb_Filter_Category.Text & "' "
        End If

        'Add the where conditions for the job filter
        job_filter = Cmb_Filter_Job.Text
        If job_filter = "[ALL]" Then
            'Do nothing
        ElseIf job_filter = "None" Then
            where_string = where_string & "and joo_jobnum = 0 "
        Else
            where_string = where_string & "and joo_jobnum = " & Cmb_Filter_Job.Text & " "
        End If

        'Add the where conditions for the nature filter
        nature_filter = Cmb_Filter_Nature.Text
        If nature_filter = "[ALL]" Then
            'Do nothing
        Else
            where_string = where_string & "and twe_impactnature = '" & Cmb_Filter_Nature.Text & "' "
        End If

        'Filter and handle empty results
        Bindingsource_twe.Filter = where_string
        ' When the filter matches no rows, Setup_Options is not called and the details panel stays
        ' hidden.
        If Bindingsource_twe.Count <> 0 Then
            Setup_Options(Bindingsource_twe.Position)
        End If
    End Sub

    ''' <summary>
    ''' Display_Data is skipped while m_setup_filters is True. Filling the combo lists during load
    ''' fires SelectedIndexChanged before the binding source has its data.
    ''' </summary>
    Private Sub Cmb_Filter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Period.SelectedIndexChanged, _
                                                                                                    Cmb_Filter_Category.SelectedIndexChanged, _
                                                                                                    Cmb_Filter_Job.SelectedIndexChanged, _
                                                                                                    Cmb_Filter_Nature.SelectedIndexChanged
        'Refresh unless you are still setting up the filters
        If m_setup_filters = False Then
            Display_Data()
        End If
    End Sub

    ''' <summary>
    ''' RowEnter fires on every change of current row, including ones caused by a new filter.
    ''' </summary>
    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter
        Setup_Options(e.RowIndex)
    End Sub

    ''' <summary>
    ''' p1 is a grid row index. The further information and image are read from the hidden
    ''' twe_impactfurtherinfo and img_id columns.
    ''' </summary>
    Private Sub Setup_Options(ByVal p1 As Integer)
        'further information and image
        txttwe_impactfurtherinfo.Text = Dgv_Results.Item("twe_impactfurtherinfo", p1).Value
        Try
            Try
                ' img_id is used as a resource name. If the lookup throws, the picture is cleared
                ' instead of showing the previous row's image.
                ImagePictureBox.Image = My.Resources.ResourceManager.GetObject(Dgv_Results.Item("img_id", p1).Value)
            Catch ex As Exception
                ImagePictureBox.Image = Nothing
            End Try
        Catch ex As Exception
            'If there is not result do nothing
        End Try

        Pan_Details.Visible = True
    End Sub
End Class
