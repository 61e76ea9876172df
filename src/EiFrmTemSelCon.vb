''' <summary>
''' Lets the user pick one consultant from the team's availability data, and returns the choice
''' through EiModSubsPm.g_cod_num and g_cod_name. Load reads the in-use countries to fill the
''' country filter, then fills m_analysis_data through Determine_Consultant_Availability and binds
''' its "selcon" table to Bindingsource_Ad. Display_Data rebuilds the binding-source filter from the
''' search text and the two combos. Setup_Options then shows the current row's profile and flag, and
''' offers a Select option only for available consultants. LB_Options_Click stores the choice and
''' closes the form.
''' </summary>
Public Class EiFrmTemSelCon

    Private m_analysis_data As New DataSet
    Private m_dataset_db As New DataSet
    ''' <summary>
    ''' True while Load fills and preselects the combos, so their SelectedIndexChanged handler does
    ''' not run Display_Data before the binding source is set up.
    ''' </summary>
    Private m_setup_filters As Boolean
    ''' <summary>
    ''' Number of the row last shown by Setup_Options, which LB_Options_Click copies to the global
    ''' selection.
    ''' </summary>
    Private m_cod_num As Integer

    Private Sub EiFrmTemSelCon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        ' - read the whole database

        Dim l_sqlstring As String

        Try
            Dim l_data_adapter As OleDb.OleDbDataAdapter

            ' Only countries flagged as in use are read, and these alone fill the country filter.
            l_sqlstring = "select * from countrys where cou_beingused"
            l_data_adapter = New OleDb.OleDbDataAdapter(l_sqlstring, EiModSubsPm.Connection)
            l_data_adapter.Fill(m_dataset_db, "countrys")

        Catch ex As Exception
            Dim l_string As String

            l_string = "Failed filling of the datastore in EiFrmTemSelCon/EiFrmTemSelCon_Load" + _
                " due to :-" + EiModSubsPm.g_crlf_twice + ex.Message
            MsgBox(l_string)

            ' On failure the global selection is cleared and the form closes before any binding
            ' takes place.
            EiModSubsPm.g_cod_num = 0
            EiModSubsPm.g_cod_name = ""
            Me.Close()
            Exit Sub

        End Try

        ' Cleared up front, so closing the form without choosing leaves number 0 and an empty
        ' name.
        EiModSubsPm.g_cod_num = 0
        EiModSubsPm.g_cod_name = ""

        EiModSubsShared.Determine_Consultant_Availability(Me.m_analysis_data, _
                EiModSubsPm.g_tem_num, EiModSubsPm.TeamCpc)

        ' - set up standard selection criteria

        Me.m_setup_filters = True

        ' * countries

        l_sqlstring = ""

        For Each row As DataRow In Me.m_dataset_db.Tables("countrys").Select(l_sqlstring, "cou_name asc")
            Me.Cmb_Filter_Countrys.Items.Add(row("cou_name"))
        Next
        Me.Cmb_Filter_Countrys.SelectedIndex = 0
        Me.Cmb_Filter_Status.SelectedIndex = 0

        Me.m_setup_filters = False

        ' - bind analysis data to the data received just now

        Me.Bindingsource_Ad.DataSource = Me.m_analysis_data
        Me.Bindingsource_Ad.DataMember = "selcon"
        Me.Bindingsource_Ad.Sort = "cod_name"

        Me.Display_Data()

        Exit Sub

    End Sub
    Private Sub Display_Data()

        Me.LB_Options.Visible = False
        Me.Pan_Details.Visible = False

        ' - set filter to determine what is displayed in consultant dgv choice

        Dim l_sql As String

        ' Builds a DataColumn expression filter. For example, search "a*b" with country "[ALL]"
        ' and status "Available" gives "cod_num <> 0 and cod_profile LIKE '*a[*]b*' and cou_name
        ' <> 'z' and cod_status_id = 'AV' ".
        l_sql = "cod_num <> 0 "

        If Me.txt_search_string.Text <> "" Then
            l_sql = l_sql & "and cod_profile LIKE '*" & Me.Escape_Like_Value(Me.txt_search_string.Text) & "*' "
        End If

        Select Case Me.Cmb_Filter_Countrys.Text
            Case "[ALL]"
                l_sql = l_sql & "and cou_name <> 'z' "

            Case Else
                l_sql = l_sql & "and cou_name = '" & Me.Cmb_Filter_Countrys.Text.Replace("'", "''") & "'"

        End Select

        Select Case Me.Cmb_Filter_Status.Text
                Case "[ALL]"

                Case "Available"
                    l_sql = l_sql & "and cod_status_id = 'AV' "

                ' Any status text other than "[ALL]" and "Available" keeps only rows whose status
                ' is not 'AV'.
                Case Else
                    l_sql = l_sql & "and cod_status_id <> 'AV' "

        End Select

        Me.Bindingsource_Ad.Filter = l_sql
        
        ' With no rows left, Setup_Options is skipped, so the options list and details panel stay
        ' hidden.
        If Me.Bindingsource_Ad.Count <> 0 Then

            Call Me.Setup_Options(Me.Bindingsource_Ad.Position)

        End If

        Exit Sub

    End Sub
    ''' <summary>
    ''' Brackets make a wildcard character literal in a LIKE pattern, and a doubled quote cannot end
    ''' the string literal, so "O'Neil 5%" becomes "O''Neil 5[%]".
    ''' </summary>
    Private Function Escape_Like_Value(ByVal p1 As String) As String

        ' - quote the wildcard and quote characters of a LIKE pattern

        Dim l_result As New System.Text.StringBuilder

        For Each l_char As Char In p1
            Select Case l_char
                Case "["c, "]"c, "*"c, "%"c
                    l_result.Append("[" & l_char & "]")

                Case "'"c
                    l_result.Append("''")

                Case Else
                    l_result.Append(l_char)

            End Select
        Next

        Return l_result.ToString

    End Function
    Private Sub Cmb_Filter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Countrys.SelectedIndexChanged, Cmb_Filter_Status.SelectedIndexChanged
        If Not Me.m_setup_filters Then
            Me.Display_Data()
        End If
    End Sub

    Private Sub Dgv_Results_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Results.RowEnter
        Setup_Options(e.RowIndex)
    End Sub
    ''' <summary>
    ''' Reads grid row p1. A row with cod_num 0 returns early and leaves the panels as they were.
    ''' </summary>
    Private Sub Setup_Options(ByVal p1 As Integer)

        Me.m_cod_num = Me.Dgv_Results.Item("cod_num", p1).Value

        If Me.m_cod_num = 0 Then
            Exit Sub

        End If

        Dim l_cod_name As String

        l_cod_name = Me.Dgv_Results.Item("cod_name", p1).Value

        Me.LB_Options.Visible = True
        Me.Pan_Details.Visible = True

        ' - create menu options on the listbox
        Me.LB_Options.Items.Clear()

        ' Only an 'AV' status gets a Select entry. Otherwise the list empties and is hidden below,
        ' so no choice can be made.
        If Me.Dgv_Results.Item("cod_status_id", p1).Value = "AV" Then

            Me.LB_Options.Items.Add("Select " + l_cod_name)

        End If

        If Me.LB_Options.Items.Count = 0 Then
            Me.LB_Options.Visible = False

        End If

        ' - display profile
        Me.lblcod_profile.Text = CType(Me.Dgv_Results.Item("cod_profile", p1).Value, String)

        Try
            ' The row's img_id is used as a resource name, and any failed lookup blanks the flag.
            Me.Pic_country_flag.Image = My.Resources.ResourceManager.GetObject(Me.Dgv_Results.Item("img_id", p1).Value)

        Catch ex As Exception

            '2023-03-16 - sometimes have a country with no images
            '& need to catch this
            Me.Pic_country_flag.Image = Nothing

        End Try

        Exit Sub

    End Sub
    Private Sub txt_search_string_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_search_string.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                Me.Display_Data()

            Case Else
                ' - do nothing

        End Select

    End Sub

    Private Sub LB_Options_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LB_Options.Click

        Dim l_selected_option As String

        ' A click that leaves nothing selected closes the form without recording a choice.
        If Me.LB_Options.SelectedIndex < 0 Then
            Me.Close()
            Exit Sub
        End If

        l_selected_option = Me.LB_Options.Items(Me.LB_Options.SelectedIndex).ToString

        ' The first six characters choose the action. Only the "Select " entry from Setup_Options
        ' matches, and it stores the number and name of the current binding-source row.
        Select Case l_selected_option.Substring(0, 6)

            Case "Select"
                EiModSubsPm.g_cod_num = Me.m_cod_num
                EiModSubsPm.g_cod_name = Me.Dgv_Results.Item("cod_name", Me.Bindingsource_Ad.Position).Value

            Case Else
                ' - do nothing

        End Select

        ' The form closes after every click, whether or not a choice was recorded.
        Me.Close()

    End Sub

End Class
