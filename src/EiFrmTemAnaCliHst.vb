''' <summary>
''' A form that shows a client history analysis in two views over one shared DataSet. On load it
''' fills the DataSet through Extract_Client_History and binds the detail grid to the
''' "clienthistory" table. It then selects the first summary list entry, which binds the summary
''' grid, and opens on the summary panel. The two choice labels switch between the summary and
''' detail panels. Menu items reopen other analysis forms as fresh instances.
''' </summary>
Public Class EiFrmTemAnaCliHst

    ''' <summary>
    ''' Single source for both binding sources, so the detail and summary grids are two filtered
    ''' views of the same "clienthistory" table rather than separate copies.
    ''' </summary>
    Private m_analysis_data As New DataSet

    Private Sub EiFrmTemAnaCliHst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        '___________________________________________________________________________
        'OBTAINS DATA FILES ABOUT THE CLIENT RELATIONSHIPS
        Call Extract_Client_History(m_analysis_data, g_tem_num, "ALL", g_client_relationship_factor, g_client_relationship_desc)

        '___________________________________________________________________________
        'POPULATES THE DETAIL DATA GRID BUT DOES NOT FILTER THE DATA
        Bindingsource_Ad_Det.DataSource = m_analysis_data
        Bindingsource_Ad_Det.DataMember = "clienthistory"
        ' The filter is a bare boolean column expression, so only rows whose ad_clirelformed is
        ' True appear in the detail grid.
        Bindingsource_Ad_Det.Filter = "ad_clirelformed"
        Bindingsource_Ad_Det.Sort = "cli_name, joo_jobnum, ad_jrn"

        '___________________________________________________________________________
        'condition to select the default view in LB_Sum.List at Start up
        LB_Sum.SelectedIndex = 0

        'define the alignment into the grid cell

        'detail grid - sets the header of the cell to centre
        Dgv_Results_Det.Columns.Item("cli_reldesc_det").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Det.Columns.Item("cou_id_cli_det").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Det.Columns.Item("joo_jobnum_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Det.Columns.Item("joo_type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Det.Columns.Item("joo_bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        'summary grid - sets the header of the cell to centre
        DGV_Results_Sum.Columns.Item("cli_reldesc_sum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cou_id_cli_sum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_nji").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_njbf").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_njw").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_vww").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Sum.Columns.Item("cli_peroftot").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Sum.Columns.Item("cli_njc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_njfe").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_njfot").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_njfl").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Sum.Columns.Item("cli_markuppercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        '___________________________________________________________________________
        'this sets the display of SUMMARY AND CHOICE FROM IT
        Call lbl_choice_Click(lbl_choice_sum, System.EventArgs.Empty)
    End Sub

    Private Sub Mnu_Client_Information_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Client_Information.Click
        ' Assigning Nothing to the default form instance makes the next reference create a new
        ' form, so Show opens a freshly loaded window rather than the earlier one.
        EiFrmTemDspAllCli.Close()
        EiFrmTemDspAllCli = Nothing
        EiFrmTemDspAllCli.Show()
    End Sub
    Private Sub Mnu_Gradings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Gradings.Click
        ' Set before the grading form is recreated and shown, so the value is already in place
        ' when the new instance is created.
        g_mode_string(1, 1) = "CLI"
        EiFrmTemAnaGrad.Close()
        EiFrmTemAnaGrad = Nothing
        EiFrmTemAnaGrad.Show()
    End Sub

    Private Sub lbl_choice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_choice_det.Click, lbl_choice_sum.Click
        ' Both choice labels are wired to this handler, so the sender is always one of them.
        Dim Lbl_Sender As Label = sender

        lbl_choice_sum.ForeColor = Color.Black
        lbl_choice_sum.BackColor = System.Drawing.Color.FromArgb(206, 200, 170)

        lbl_choice_det.ForeColor = Color.Black
        lbl_choice_det.BackColor = Color.FromArgb(206, 200, 170)

        ' Every label is reset and every panel hidden first, then only the sender is highlighted
        ' and its panel shown; this way exactly one view is visible after each click.
        Pan_Sum.Visible = False
        Pan_Det.Visible = False

        Lbl_Sender.ForeColor = Color.White
        Lbl_Sender.BackColor = System.Drawing.Color.FromArgb(107, 99, 61)

        Select Case Lbl_Sender.Name
            Case "lbl_choice_sum"
                Pan_Sum.Visible = True
            Case "lbl_choice_det"
                Pan_Det.Visible = True
        End Select

    End Sub


    Private Sub LB_Sum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Sum.SelectedIndexChanged

        '______________________________________________________________________
        'POPULATES THE SUMMARY DATA GRID AND FILTERS THE DATA BY THE LIST SELECTION
        BindingSource_Ad_Sum.DataSource = m_analysis_data
        BindingSource_Ad_Sum.DataMember = "clienthistory"

        Dim filter_string As String
        ' Index 0 keeps rows where both ad_clirelformed and ad_summary are True. Index 1 applies
        ' the same test and also drops rows whose cli_njw equals '0'.
        Select Case LB_Sum.SelectedIndex
            Case 0
                filter_string = "ad_clirelformed and ad_summary"
            Case 1
                filter_string = "ad_clirelformed and ad_summary and cli_njw <> '0'"
        End Select
        ' Replacing the filter on the existing binding refreshes the summary grid without
        ' reloading data, since the source table stays the same.
        BindingSource_Ad_Sum.Filter = filter_string
        BindingSource_Ad_Sum.Sort = "cli_name"

    End Sub

End Class
