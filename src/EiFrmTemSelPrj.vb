''' <summary>
''' Lets the user pick one project manager from availability data, filtered by country, status and a
''' profile search, and returns the choice through g_prd_num and g_prd_name. On load, the in-use
''' countries fill the country combo and Determine_Project_Manager_Availability fills
''' m_analysis_data, whose "selprj" table is bound through Bindingsource_Ad. Display_Data turns the
''' filter controls into a filter expression. Setup_Options shows the current row's details.
''' Clicking the "Select" option copies that row into the globals and closes the form. The globals
''' are cleared on load, so closing any other way returns no selection.
''' </summary>
Public Class EiFrmTemSelPrj
    Dim m_dataset_db As New DataSet
    Dim m_analysis_data As New DataSet
    ''' <summary>
    ''' True while the filter combos are being filled, so their SelectedIndexChanged events do not filter
    ''' before the binding source is set up.
    ''' </summary>
    Dim m_setup_filters As Boolean
    Dim m_prd_num As Integer
    '
    Private Sub EiFrmTemSelPrj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Rebind_Grids_On_New_List(Me)
        '
        Dim cou_codes_data_adapter As OleDb.OleDbDataAdapter
        Dim q_string As String
        Dim ex1 As System.Exception
        Dim rows() As DataRow
        Dim row As DataRow
        '
        Try
            q_string = "select * from countrys where cou_beingused"
            cou_codes_data_adapter = New OleDb.OleDbDataAdapter(q_string, Connection)
            cou_codes_data_adapter.Fill(m_dataset_db, "countrys")
        Catch ex1
            ' When the countries cannot be read, the selection globals are cleared and the form
            ' closes before any binding is set up.
            q_string = "Failed filling of the datastore in EiFrmTemSelPrj/EiFrmTemSelPrj_Load due to :-" + g_crlf_twice + ex1.Message
            MsgBox(q_string)
            g_prd_num = 0
            g_prd_name = ""
            Me.Close()
            Exit Sub
        End Try
        '
        g_prd_num = 0
        g_prd_name = ""
        '
        Determine_Project_Manager_Availability(m_analysis_data, g_tem_num, TeamCpc, g_list)
        '
        m_setup_filters = True
        q_string = ""
        ' An empty filter string selects every loaded country row, sorted by name.
        rows = m_dataset_db.Tables("countrys").Select(q_string, "cou_name asc")
        For Each row In rows
            Cmb_Filter_Countrys.Items.Add(row("cou_name"))
        Next
        Cmb_Filter_Countrys.SelectedIndex = 0
        '
        Cmb_Filter_Status.SelectedIndex = 0
        m_setup_filters = False
        '
        Bindingsource_Ad.DataSource = m_analysis_data
        Bindingsource_Ad.DataMember = "selprj"
        Bindingsource_Ad.Sort = "prd_name"
        '
        Display_Data()
        '
        Me.Dgv_Results.Columns("prd_age").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.Dgv_Results.Columns("prd_salary").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        '
    End Sub
    ''' <summary>
    ''' Builds a filter from the controls. For example, search "50%" with both combos on "[ALL]"
    ''' gives "prd_num &lt;&gt; 0 and prd_profile LIKE '*50[%]*' and cou_name &lt;&gt; 'z' ".
    ''' </summary>
    Private Sub Display_Data()
        '
        Dim q_string As String
        Dim sel_val_1 As String
        Dim sel_val_2 As String
        '
        LB_Options.Visible = False
        Pan_Details.Visible = False
        ' Starting with an always-present clause lets each later clause begin with "and".
        q_string = "prd_num <> 0 "
        If txt_search_string.Text <> "" Then
            q_string = q_string + "and prd_profile LIKE '*" + Escape_Like_Value(txt_search_string.Text) + "*' "
        End If
        sel_val_1 = Cmb_Filter_Countrys.Text
        If sel_val_1 = "[ALL]" Then
            ' "[ALL]" still adds a clause; it drops only rows whose country name is exactly z.
            q_string = q_string + "and cou_name <> 'z' "
        Else
            ' Single quotes are doubled so a name with an apostrophe stays one string literal.
            q_string = q_string + "and cou_name = '" + Cmb_Filter_Countrys.Text.Replace("'", "''") + "'"
        End If
        sel_val_2 = Cmb_Filter_Status.Text
        ' "[ALL]" adds no status clause, "Available" keeps status AV, and any other text keeps
        ' rows that are not AV.
        If sel_val_2 = "[ALL]" Then
        ElseIf sel_val_2 = "Available" Then
            q_string = q_string + "and prd_status_id = 'AV' "
        Else
            q_string = q_string + "and prd_status_id <> 'AV' "
        End If
        '
        Bindingsource_Ad.Filter = q_string
        '
        If Bindingsource_Ad.Count <> 0 Then
            Setup_Options(Bindingsource_Ad.Position)
        End If
        '
    End Sub
    ''' <summary>
    ''' Brackets wildcard characters so LIKE matches them literally and doubles apostrophes. For
    ''' example, "a*b'c" becomes "a[*]b''c".
    ''' </summary>
    Private Function Escape_Like_Value(ByVal p1 As String) As String
        '
        Dim result As New System.Text.StringBuilder
        '
        For Each ch As Char In p1
            Select Case ch
                Case "*"c, "%"c, "["c, "]"c
                    result.Append("[").Append(ch).Append("]")
                Case "'"c
                    result.Append("''")
                Case Else
                    result.Append(ch)
            End Select
        Next
        Return result.ToString
        '
    End Function

    Private Sub Cmb_Filter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Countrys.SelectedIndexChanged, _
                                                                                                           Cmb_Filter_Status.SelectedIndexChanged
        If m_setup_filters = False Then
            Display_Data()
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the details panel whenever the grid's current row changes.
    ''' </summary>
    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter

        Setup_Options(e.RowIndex)

    End Sub
    ''' <summary>
    ''' Reads the cells of grid row p1. A prd_num of 0 leaves the display untouched. Only rows with
    ''' status AV get a "Select" option; otherwise the list is hidden and just the profile and flag
    ''' show.
    ''' </summary>
    Private Sub Setup_Options(ByVal p1 As Integer)
        '
        Dim prd_name As String
        Dim ex As System.Exception
        '
        m_prd_num = CInt(Dgv_Results("prd_num", p1).Value)
        If m_prd_num = 0 Then
        Else
            prd_name = CStr(Dgv_Results("prd_name", p1).Value)
            LB_Options.Visible = True
            Pan_Details.Visible = True
            With LB_Options
                .Items.Clear()
                If Dgv_Results("prd_status_id", p1).Value = "AV" Then
                    .Items.Add("Select " + prd_name)
                End If
            End With
            If LB_Options.Items.Count = 0 Then
                LB_Options.Visible = False
            End If
            Me.lblprd_profile.Text = CStr(Dgv_Results("prd_profile", p1).Value)
            Try
                ' img_id names an image resource. Any exception from the lookup or conversion
                ' clears the picture instead of failing.
                Me.Pic_country_flag.Image = My.Resources.ResourceManager.GetObject(CStr(Dgv_Results("img_id", p1).Value))
            Catch ex
                Me.Pic_country_flag.Image = Nothing
            End Try
        End If
        '
    End Sub

    ''' <summary>
    ''' Only Enter re-applies the filter, so typing does not refilter on each key.
    ''' </summary>
    Private Sub txt_search_string_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_search_string.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Display_Data()
        End Select
    End Sub
    Private Sub LB_Options_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Options.Click
        Dim command As String
        Dim q_string As String
        '
        If LB_Options.SelectedIndex < 0 Then
            Exit Sub
        End If
        command = LB_Options.Items(LB_Options.SelectedIndex).ToString
        ' The only items ever added start with "Select ", so six characters are always present.
        q_string = command.Substring(0, 6)
        Select Case q_string
            Case "Select"
                g_prd_num = m_prd_num
                ' The number comes from the row Setup_Options last handled, and the name from the
                ' binding source's current position.
                g_prd_name = Dgv_Results("prd_name", Bindingsource_Ad.Position).Value
        End Select
        '
        Me.Close()
    End Sub
End Class
