''' <summary>
''' Passes a shared DataSet to EiModSubsShared.Extract_Risk_Analysis for a single job, then shows
''' its "riskanalysis" table in a cost grid and a delay grid, each through its own BindingSource
''' with a different filter. On load the form rebinds its grids, extracts the data, binds both
''' sources, aligns the column headers, and opens the cost or delay panel according to
''' g_mode_string(1, 1). The two choice labels act as tabs: one click handler highlights the chosen
''' label and shows only its panel, and the load code calls that same handler directly.
''' </summary>
Public Class EiFrmTemAnaJobIndRsk
    ''' <summary>
    ''' Both BindingSources point at this one DataSet, so the cost and delay grids show the same
    ''' rows and differ only in the filter and sort each source sets.
    ''' </summary>
    Dim m_analysis_data As New DataSet
    Private Sub EiFrmTemAnaJobIndRsk_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Rebind_Grids_On_New_List(Me)
        '******************************************************************************
        'UPDATE target summary data set 
        '******************************************************************************

        'call to an update of the analysis data set this will be used over and over 
        Call EiModSubsShared.Extract_Risk_Analysis(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, "SINGLE_JOB", JobNumber)

        'JOB COST
        Bindingsource_Ad_Cost.DataSource = m_analysis_data
        Bindingsource_Ad_Cost.DataMember = "riskanalysis"
        ' The cost view drops only the grand total, so "JOB TOTALS" rows stay visible; if a job
        ' has rows A, JOB TOTALS and OVERALL TOTALS, this grid shows A and JOB TOTALS.
        Bindingsource_Ad_Cost.Filter = "joor_desc <> 'OVERALL TOTALS'"
        ' Sorting by job number and then row number keeps each job's rows together in row order.
        Bindingsource_Ad_Cost.Sort = "joo_jobnum, joor_num"
        'DELAY

        'JOB DELAY 
        BindingSource_Ad_Delay.DataSource = m_analysis_data
        BindingSource_Ad_Delay.DataMember = "riskanalysis"
        ' The delay view drops both total rows, so from the same rows A, JOB TOTALS and OVERALL
        ' TOTALS it shows only A.
        BindingSource_Ad_Delay.Filter = "joor_desc <> 'JOB TOTALS' and joor_desc <> 'OVERALL TOTALS'"
        BindingSource_Ad_Delay.Sort = "joo_jobnum, joor_num"

        ' set the column header text alignment to MiddleCenter
        Dgv_Results_Cost.Columns("joo_jobnum_disp_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Cost.Columns("cou_id_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Cost.Columns("joo_sectshort_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Cost.Columns("joo_bimmodelused_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Cost.Columns("joor_likelihooddesc_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Headers of amount columns are right aligned and the others centred; only the header
        ' cells change here, not the data cells.
        Dgv_Results_Cost.Columns("joor_impactcost_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Cost.Columns("tdr_contingency_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Cost.Columns("ad_riskstruck_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Cost.Columns("tojr_per_disp_c").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Cost.Columns("tojr_affinvonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Cost.Columns("tojr_affprjmanonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Cost.Columns("tojr_affqhseonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Cost.Columns("tojr_affbimonriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Cost.Columns("tojr_adjriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Cost.Columns("ad_adjriskcostpercont").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Results_Delay.Columns("joo_jobnum_disp_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Delay.Columns("cou_id_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Delay.Columns("joo_sectshort_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Delay.Columns("joo_bimmodelused_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Delay.Columns("joor_likelihooddesc_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Delay.Columns("joor_jobdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Delay.Columns("ad_riskstruck_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Delay.Columns("tojr_per_disp_d").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Delay.Columns("tojr_affinvonjobdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Delay.Columns("tojr_adjjobdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        'is the display is per cost show costs 
        If g_mode_string(1, 1) = "COST" Then
            ' Passing the label as sender reuses the tab logic, so the opening panel looks exactly
            ' as it would after a click.
            lbl_choice_Click(lbl_choice_cst, EventArgs.Empty)
        Else
            lbl_choice_Click(lbl_choice_del, EventArgs.Empty)
        End If
    End Sub


    Private Sub lbl_choice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_choice_cst.Click, lbl_choice_del.Click
        ' The sender must be a Label; the cast fails for any other control.
        Dim selected_lbl As Label = CType(sender, Label)
        'reset all labels
        lbl_choice_cst.ForeColor = Color.Black
        lbl_choice_cst.BackColor = Color.FromArgb(206, 200, 170)
        lbl_choice_del.ForeColor = Color.Black
        lbl_choice_del.BackColor = Color.FromArgb(206, 200, 170)

        'hide all panels
        Pan_Cst.Visible = False
        Pan_del.Visible = False

        'change the selected label
        selected_lbl.ForeColor = Color.White
        selected_lbl.BackColor = Color.FromArgb(107, 99, 61)

        'show the selected panel
        Select Case selected_lbl.Name
            Case "lbl_choice_cst"
                Pan_Cst.Visible = True
            Case "lbl_choice_del"
                Pan_del.Visible = True
        End Select
    End Sub
End Class
