Public Class EiFrmTemAnaMcr
    '==================================================================================================
    'BACKGROUND
    '==================================================================================================
    'Displays a list of reports held in the report form for a selected year save as an Access database
    ' Each report consists of the  updates to the tutorial database by the training consultant for the run NEXT period.
    ' In order to display the downloaded report in tabular form the report is uploaded to a dataset table.
    ' Each item in the report is a single line in a sequential text file
    ' A dataset is a memory-resident representation of data that provides a consistent relational programming model regardless of the data source.
    ' A dataset represents a complete set of data, including tables, constraints, and relationships among the tables.

    Private m_dataset_db As DataSet = New DataSet
    Private m_setup_filters As Boolean
    Private m_tmcr_tutorialid As String     'used to hold the name of the help relating to the comment in the picture box. To be displayed if required to be selected

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        AddHandler Me.Load, AddressOf EiFrmTemAnaMcr_Load
    End Sub

    Private Sub EiFrmTemAnaMcr_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Rebind_Grids_On_New_List(Me)
        '==================================================================================================
        'Load the report for the team and set up the filters from g_mode_string
        'row 1 = category, 2 = period, 3 = job, 4 = sub category, 5 = nature
        'column 1 = "FIXED" (only the given value) or "CHOICE" ([ALL] plus the values found), column 2 = the value
        '==================================================================================================
        Dim cmd_string As String
        Dim var_adapter As OleDb.OleDbDataAdapter
        Dim mode_string As String
        Dim field_string As String
        Dim where_master_string As String
        Dim where_values As List(Of Object) = New List(Of Object)
        Dim wrk_int As Integer

        Try
            'Obtain the data
            cmd_string = "select tmcr.*, per.per_status, per.per_yearqtr " & _
                         "from " & _
                         "       teams_management_consultant_report as tmcr, " & _
                         "       period as per " & _
                         "where " & _
                         "       tmcr.tem_num = ? and " & _
                         "       per.per_per = tmcr.tmcr_per " & _
                         "order by tmcr.tmcr_per, tmcr.tmcr_id"
            var_adapter = New OleDb.OleDbDataAdapter(cmd_string, Connection)
            var_adapter.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            var_adapter.Fill(m_dataset_db, "teams_management_consultant_report")

        Catch ex As Exception
            cmd_string = "Failed filling of the datastore in EiFrmTemAnaMcr/EiFrmTemAnaMcr_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(cmd_string)
            Me.Close()
            Exit Sub

        End Try

        'Set up the filters
        m_setup_filters = True
        ' The lists offer only values that Display_Data can show, so the master clause keeps its
        ' tmcr_type <> 0 rule. The "?" markers are positional: where_values follows their order.
        where_master_string = "from teams_management_consultant_report " & _
                              "where tem_num = ? and " & _
                              "tmcr_type <> 0 "
        where_values.Add(g_tem_num)

        'Add the fixed filters to the master where clause
        For mode_ind As Integer = 1 To 5
            mode_string = g_mode_string(mode_ind, 1)
            If mode_string = "FIXED" Then
                field_string = g_mode_string(mode_ind, 2)
                If field_string = "[ALL]" Then
                    'do nothing here
                ElseIf field_string = "None" Then
                    where_master_string = where_master_string & "and joo_jobnum = 0 "
                Else
                    Select Case mode_ind
                        Case 1
                            ' The category is held as its code (FIN, OVH, PRO, JOB), as in Display_Data.
                            Call Text_To_Int_Conversion(field_string, wrk_int, 0, "MCR_CATEGORY")
                            cmd_string = "and tmcr_type = ? "
                            where_values.Add(wrk_int)
                        Case 2
                            cmd_string = "and tmcr_per = ? "
                            where_values.Add(CInt(field_string))
                        Case 3
                            cmd_string = "and joo_jobnum = ? "
                            where_values.Add(CInt(field_string))
                        Case 4
                            cmd_string = "and tmcr_subcat = ? "
                            where_values.Add(field_string)
                        Case Else
                            cmd_string = "and tmcr_nature = ? "
                            where_values.Add(field_string)
                    End Select
                    where_master_string = where_master_string + cmd_string
                End If
            End If
        Next

        'set up the five filter lists
        Call Fill_Filter(Cmb_Filter_Category, 1, "tmcr_type", where_master_string, where_values)
        Call Fill_Filter(Cmb_Filter_Period, 2, "tmcr_per", where_master_string, where_values)
        Call Fill_Filter(Cmb_Filter_Job, 3, "joo_jobnum", where_master_string, where_values)
        Call Fill_Filter(Cmb_Filter_Sub_Category, 4, "tmcr_subcat", where_master_string, where_values)
        Call Fill_Filter(Cmb_Filter_Nature, 5, "tmcr_nature", where_master_string, where_values)

        'Set up the binding source
        m_setup_filters = False
        Bindingsource_Tmcr.DataSource = m_dataset_db
        Bindingsource_Tmcr.DataMember = "teams_management_consultant_report"

        'Display the data
        Call Display_Data()
    End Sub

    ''' <summary>
    ''' Fills the list p_combo from row p_mode of g_mode_string: "FIXED" gives only the given value,
    ''' "CHOICE" gives "[ALL]" and the values of p_field in the report, with the given value
    ''' selected. Categories are listed as their codes and job 0 as "None", which is how Display_Data
    ''' reads them back. With nothing selected, the first item is.
    ''' </summary>
    Private Sub Fill_Filter(ByVal p_combo As ComboBox, ByVal p_mode As Integer, ByVal p_field As String, _
                            ByVal p_where As String, ByVal p_values As List(Of Object))
        Dim var_adapter As OleDb.OleDbDataAdapter
        Dim value_string As String
        Dim wrk_int As Integer

        If g_mode_string(p_mode, 1) = "CHOICE" Then
            p_combo.Items.Add("[ALL]")
            var_adapter = New OleDb.OleDbDataAdapter("select " & p_field & " " & p_where & "group by " & p_field, Connection)
            Add_Parameters(var_adapter, p_values)
            var_adapter.Fill(m_dataset_db, "filter_" & p_field)
            For Each row As DataRow In m_dataset_db.Tables("filter_" & p_field).Rows
                value_string = row(p_field).ToString
                If p_field = "tmcr_type" Then
                    wrk_int = row(p_field)
                    value_string = ""
                    Call Text_To_Int_Conversion(value_string, wrk_int, 1, "MCR_CATEGORY")
                ElseIf p_field = "joo_jobnum" And value_string = "0" Then
                    value_string = "None"
                End If
                p_combo.Items.Add(value_string)
                If value_string = g_mode_string(p_mode, 2) Then p_combo.SelectedIndex = p_combo.Items.Count - 1
            Next
        ElseIf g_mode_string(p_mode, 1) = "FIXED" Then
            p_combo.Items.Add(g_mode_string(p_mode, 2))
        End If
        If p_combo.SelectedIndex = -1 Then p_combo.SelectedIndex = 0
    End Sub

    Private Sub Add_Parameters(ByVal p_adapter As OleDb.OleDbDataAdapter, ByVal p_values As List(Of Object))
        For Each param_value As Object In p_values
            p_adapter.SelectCommand.Parameters.AddWithValue("?", param_value)
        Next
    End Sub

    Private Sub Display_Data()
        '==================================================================================================
        'Display the data according to the filters set up in the comboboxes
        '==================================================================================================

        'Reset fields to non visible
        Pan_Help.Visible = False

        'Catergory ( Mandatory selection) or all parameters
        Dim wrk_int As Integer
        Dim wrk_selection As String
        ' Every later clause starts with "and", so a first clause must always be present; "[ALL]"
        ' uses "tmcr_type <> 0" so that rows of any category still match.
        If Cmb_Filter_Category.Text = "[ALL]" Then
            wrk_selection = "tmcr_type <> 0 "
        Else
            Call Text_To_Int_Conversion(Cmb_Filter_Category.Text, wrk_int, 0, "MCR_CATEGORY")
            wrk_selection = "tmcr_type = " & wrk_int & " "
        End If

        'Period
        If Cmb_Filter_Period.Text = "[ALL]" Then
        Else
            ' The period text goes in without quotes, so every period item other than "[ALL]" must
            ' be a number.
            wrk_selection = wrk_selection & "and tmcr_per = " & Cmb_Filter_Period.Text & " "
        End If

        'job
        If Cmb_Filter_Job.Text = "[ALL]" Then
        Else
            If Cmb_Filter_Job.Text = "None" Then
                ' "None" in the job list picks the rows whose job number is 0.
                wrk_selection = wrk_selection & "and joo_jobnum = 0 "
            Else
                wrk_selection = wrk_selection & "and joo_jobnum = " & Cmb_Filter_Job.Text & " "
            End If
        End If

        'sub category
        If Cmb_Filter_Sub_Category.Text = "[ALL]" Then
        Else
            ' Single quotes are doubled so that a sub-category containing an apostrophe still
            ' forms a valid string literal in the filter expression.
            wrk_selection = wrk_selection & "and tmcr_subcat = '" & Cmb_Filter_Sub_Category.Text.Replace("'", "''") & "' "
        End If

        'nature
        If Cmb_Filter_Nature.Text = "[ALL]" Then
        Else
            wrk_selection = wrk_selection & "and tmcr_nature = '" & Cmb_Filter_Nature.Text.Replace("'", "''") & "' "
        End If

        ' With no rows left, Setup_Options is skipped, because it reads a grid cell at the current
        ' position.
        Bindingsource_Tmcr.Filter = wrk_selection
        If Bindingsource_Tmcr.Count = 0 Then
        Else
            'check to see if any help to be displayed
            Call Setup_Options(Bindingsource_Tmcr.Position)
        End If

    End Sub
    ''' <summary>
    ''' While m_setup_filters is True, changes to the combo boxes do not refilter the grid.
    ''' </summary>
    Private Sub Cmb_Filter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Period.SelectedIndexChanged, Cmb_Filter_Category.SelectedIndexChanged, Cmb_Filter_Job.SelectedIndexChanged, Cmb_Filter_Sub_Category.SelectedIndexChanged, Cmb_Filter_Nature.SelectedIndexChanged
        '============================================================================
        'Filter has changed so reset
        '============================================================================

        If m_setup_filters = True Then Exit Sub
        Call Display_Data()
    End Sub
    Private Sub Setup_Options(ByVal p1 As Integer)
        '============================================================================
        'Setup options
        '============================================================================

        'Reset fields to non visible
        Pan_Help.Visible = False
        'set help information tutorial id in global
        m_tmcr_tutorialid = Convert.ToString(Dgv_Results.Item("tmcr_tutorialid", p1).Value)
        ' In VB a Nothing string also equals "", so a row without a tutorial id keeps the help
        ' panel hidden.
        If m_tmcr_tutorialid = "" Then
        Else
            Pan_Help.Visible = True     'only show the help if a tutorial id exists
        End If
    End Sub
    ''' <summary>
    ''' This keeps m_tmcr_tutorialid in step with the selected row, and the View Help button uses
    ''' that value.
    ''' </summary>
    Private Sub Dgv_Results_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter
        '=============================================================================
        'Row changed
        '=============================================================================

        Call Setup_Options(e.RowIndex)
    End Sub

    Private Sub Btn_View_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_View_Help.Click
        '============================================================================================================================
        'the help is contained in a file relating to the tutorial id found in the database. This is a powerpoint or a pdf file export of the powerpoint
        '============================================================================================================================
        Dim wrk_url As String

        ' start building the URL from the tutorial id
        wrk_url = "http://www.helpsite.example/documentation/tutorials/enginuity_tutorial_" & m_tmcr_tutorialid
        'add the file extension
        If Rad_Pdf.Checked = True Then
            ' For tutorial id 12 with PDF chosen, the address ends in "enginuity_tutorial_12.pdf".
            wrk_url = wrk_url & ".pdf"
        Else
            wrk_url = wrk_url & ".ppsx"
        End If

        ' open the help file
        Try
            ' A URL given to Process.Start opens in the default handler for it; any failure to
            ' start shows the message below.
            System.Diagnostics.Process.Start(wrk_url)
        Catch ex As Exception
            MsgBox("Could not start the default browser")
        End Try

    End Sub

End Class
