' Loads one team's investment, job and per-period status rows into m_dataset_db when the form
' opens, then lets the Extract_ routines build the analysis tables in m_analysis_data. It binds
' those tables to the operational, share price and investment grids and sets the initial
' selections, header alignment and visible panel. Three labels act as tabs: lbl_choice_Click shows
' one of Pan_Op, Pan_Shr or Pan_Inv and marks the chosen label with the dark colour. The menu
' handlers write the current view into the shared g_mode_string array before opening a new report
' or graph form, so that form can read the state.
Imports System.Data.OleDb

Partial Public Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    Private Sub EiFrmTemAnaFinPerf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before any data is loaded into the form's datasets.
        Rebind_Grids_On_New_List(Me)
        'load the datastore
        Dim sql As String
        ' Each adapter fills one named table in m_dataset_db. The Extract_ routines below read
        ' those tables, so every fill must succeed before they run.
        Dim ad_db_inv As OleDbDataAdapter
        Dim ad_db_joo As OleDbDataAdapter
        Dim ad_db_ti As OleDbDataAdapter
        Dim ad_db_tji As OleDbDataAdapter
        Dim ad_db_toj As OleDbDataAdapter
        Dim ad_db_teams_period_affects As OleDbDataAdapter
        Dim ad_db_tsf As OleDbDataAdapter
        Try
            'data store and adapter for investments
            sql = "select * from investments"
            ' Loads every investment, with no team filter.
            ad_db_inv = New OleDbDataAdapter(sql, Connection)
            ad_db_inv.Fill(m_dataset_db, "investments")
            'data store and adapter for teams jobs o offer
            sql = "Select joo.*, " & _
                "       cou.cou_name " & _
                "from jobs_on_offer as joo, countrys as cou " & _
                "where cou.cou_id = joo.cou_id"
            ' The join in the where clause keeps only offers whose cou_id matches a country, so
            ' offers without one are left out. Offers are not filtered by team, so every team's
            ' offers load.
            ad_db_joo = New OleDbDataAdapter(sql, Connection)
            ad_db_joo.Fill(m_dataset_db, "jobs_on_offer")
            'data store and adapter for teams investments
            sql = "select inv.inv_name, " & _
                  "ti.* " & _
                  "from teams_investments as ti, investments as inv " & _
                  "where ti.tem_num = ? and ti.ti_reqvalue <> 0 " & _
                  "and inv.inv_num = ti.inv_num " & _
                  "order by inv.inv_name"
            ' Rows with a zero ti_reqvalue are dropped and the rest are sorted by investment name,
            ' so grids bound to them list investments alphabetically.
            ad_db_ti = New OleDbDataAdapter(sql, Connection)
            ' OleDb binds "?" placeholders by position, not by name, so "@tem_num" is only a
            ' label. If a query gains more placeholders, parameters must be added in the same
            ' order as they appear.
            ad_db_ti.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ad_db_ti.Fill(m_dataset_db, "teams_investments")
            'data store and adapter for teams jobs identified
            sql = "Select * " & _
                  "from teams_jobs_identified " & _
                  "where tem_num = ?"
            ' The parameter binding works as above. Only the current team's identified jobs
            ' (g_tem_num) are loaded.
            ad_db_tji = New OleDbDataAdapter(sql, Connection)
            ad_db_tji.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ad_db_tji.Fill(m_dataset_db, "teams_jobs_identified")
            'datastore and adaptor for teams ongoing jobs 
            sql = "select * " & _
                  "from teams_ongoing_jobs " & _
                  "where tem_num = ?"
            ' Same team filter on g_tem_num, here for ongoing jobs.
            ad_db_toj = New OleDbDataAdapter(sql, Connection)
            ad_db_toj.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ad_db_toj.Fill(m_dataset_db, "teams_ongoing_jobs")
            'data store and adapter for teams_peiod_affects
            sql = "Select * from teams_period_affects where tem_num = ?"
            ' Period affects are loaded for the current team only.
            ad_db_teams_period_affects = New OleDbDataAdapter(sql, Connection)
            ad_db_teams_period_affects.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ad_db_teams_period_affects.Fill(m_dataset_db, "teams_period_affects")
            'data store and adapter for teams status
            sql = "Select tsf.*, " & _
                  "per.per_status, " & _
                  "per.per_yearqtr " & _
                  "from teams_status as tsf, " & _
                  "period as per " & _
                  "where tem_num = ? and per.per_per = tsf.tsf_per " & _
                  "order by tsf.tsf_per"
            ' Joining on per_per = tsf_per adds each period's status and year-quarter to the
            ' team's status rows, sorted by period. Status rows with no matching period row are
            ' dropped.
            ad_db_tsf = New OleDbDataAdapter(sql, Connection)
            ad_db_tsf.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ad_db_tsf.Fill(m_dataset_db, "teams_status")
        Catch ex As Exception
            ' The sql variable is reused to hold the message. Any table filled before the failure
            ' stays in m_dataset_db, but the form closes and returns before any extract or binding
            ' runs.
            sql = "Failed filling of the datastore in EiFrmTemAnaFinPerf/EiFrmTemAnaFinPerf_Load due to :-" _
            & g_crlf_twice & ex.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try
        'extract operating performance summary data
        Extract_Operating_Performance_Summary()
        'extract share price summary data
        Extract_Share_Price_Summary()
        'extract investment summary data
        Extract_Investment_Summary()
        'extract investment history all periods data
        Extract_Investment_History_All_Periods()
        'extract investment history all jobs data
        Extract_Investment_History_All_Jobs()
        'setup operational summary data
        Bindingsource_Op.DataSource = m_analysis_data
        ' The list shown comes from the operational_summary table in m_analysis_data. It is filled
        ' by the extract calls above, so those calls must come first.
        Bindingsource_Op.DataMember = "operational_summary"
        ' An empty BindingSource has Position -1, so the count check stops Setup_Options_Op from
        ' being called with -1. Otherwise the last row becomes current and its index is passed
        ' with grid number 1, the same call Dgv_Op_Sum_RowEnter makes.
        If Bindingsource_Op.Count <> 0 Then
            Bindingsource_Op.MoveLast()
            Setup_Options_Op(Bindingsource_Op.Position, 1)
        End If
        ' Setting SelectedIndex to 0 on an empty ListBox throws. LB_Op must therefore hold at
        ' least one entry by this point.
        LB_Op.SelectedIndex = 0
        'setup share price summary data
        BindingSource_Shr.DataSource = m_analysis_data
        ' The share price summary gets no current-row step, so it opens at the BindingSource's
        ' default position.
        BindingSource_Shr.DataMember = "shareprice_summary"
        ' Like LB_Op, this needs at least one entry in LB_Shr.
        LB_Shr.SelectedIndex = 0
        'setup investment summary data
        BindingSource_Inv_Sum.DataSource = m_analysis_data
        ' The investment summary also opens on its last row. Its setup routine takes only the
        ' position, with no grid number.
        BindingSource_Inv_Sum.DataMember = "investment_summary"
        If BindingSource_Inv_Sum.Count <> 0 Then
            BindingSource_Inv_Sum.MoveLast()
            Setup_Options_Inv_Sum(BindingSource_Inv_Sum.Position)
        End If
        'setup investment history summary data by period
        BindingSource_Inv_Ind_Per.DataSource = m_analysis_data
        ' This table opens on its first row (MoveFirst), not its last. Setup_Options_Inv_Ind gets
        ' that position, which is 0 when rows exist, with grid number 1.
        BindingSource_Inv_Ind_Per.DataMember = "investment_history_individual_by_period"
        If BindingSource_Inv_Ind_Per.Count <> 0 Then
            BindingSource_Inv_Ind_Per.MoveFirst()
            Setup_Options_Inv_Ind(BindingSource_Inv_Ind_Per.Position, 1)
        End If
        'setup investment history summary data by job
        BindingSource_Inv_Ind_Job.DataSource = m_analysis_data
        ' The by-job history gets no current-row step here. LB_Inv then needs at least one entry
        ' for SelectedIndex 0.
        BindingSource_Inv_Ind_Job.DataMember = "investment_history_individual_by_job"
        LB_Inv.SelectedIndex = 0
        'format dgv_op_sum
        Dgv_Op_Sum.Columns("tsf_per_op_sum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Op_Sum.Columns("ad_totalvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_jobcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_gp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("ad_gppercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_overheadcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("ad_ovhpercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_opnit").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("ad_oppercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_shrprc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("ad_divpercost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_compvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_fwdwrk").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Op_Sum.Columns("tsf_fwdmrg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_op_al
        DGV_Op_Al.Columns("tsf_per_op_al").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' The opening-balance, per-period-change and closing columns of the assets grid are
        ' right-aligned, with the period column centred.
        DGV_Op_Al.Columns("tsf_initcashaccbal").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("ad_perchgcashaccbal").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("tsf_cashaccbal").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("tsf_initcapbseval").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("ad_perchgcapbseval").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("tsf_capbseval").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("tsf_gr").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("tsf_initcompvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("ad_perchgcompvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Op_Al.Columns("tsf_compvalue_op_al").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_shr_sum
        DGV_Shr_Sum.Columns("tsf_per_shr_sum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Share price grid headers follow the same rule: the period is centred and every amount or
        ' change column is right-aligned.
        DGV_Shr_Sum.Columns("tsf_shrprcaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("tsf_initshrprc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("tsf_shrprcaff").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("tsf_shrprc_shr_sum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("tsf_numshares").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("tsf_equity").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("ad_chgduetodiv").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("ad_chgduetocv").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("ad_chgduetofm").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("ad_chgduetogr").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Sum.Columns("ad_chgduetowe").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_shr_div
        DGV_Shr_Div.Columns("tsf_per_shr_div").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Dividend grid headers are aligned the same way.
        DGV_Shr_Div.Columns("tsf_initequity").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Div.Columns("tsf_divpaid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Div.Columns("tsf_divperequity").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Div.Columns("ad_chgduetodiv_shr_div").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_shr_oth
        DGV_Shr_Oth.Columns("tsf_per_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' These headers cover the company value, forward margin and gr groups, each with initial,
        ' per-period change, final and change-due-to columns.
        DGV_Shr_Oth.Columns("tsf_initcompvalue_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("ad_perchgcompvalue_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("tsf_compvalue_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("ad_chgduetocv_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("tsf_initfwdmrg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("ad_perchgfwdmrg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("tsf_fwdmrg_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("ad_chgduetofm_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("tsf_initgr_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("ad_chggr").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("tsf_gr_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Shr_Oth.Columns("ad_chgduetogr_shr_oth").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_inv_sum
        DGV_Inv_Sum.Columns("tsf_per_inv_sum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Investment summary headers are right-aligned for the counts, amounts and per-job-cost
        ' ratios.
        DGV_Inv_Sum.Columns("ad_numinvmade").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_numceasetrading").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_amountinvested").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_returnvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_jobcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_returnperjobcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_buildcostreduction").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_bcredperjobcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_riskcostreduction").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_rcredperjobcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Sum.Columns("ad_delayreduction").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_inv_sum_det
        Dgv_Inv_Sum_Det.Columns("ti_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Inv_Sum_Det.Columns("ti_initialvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_incinvest").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_redinvest").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_reqvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("goesbust").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Inv_Sum_Det.Columns("ti_bustvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_return").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_retvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_finalvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_redinbuildcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_redinriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Inv_Sum_Det.Columns("ti_redinjobdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_inv_ind_per
        DGV_Inv_Ind_Per.Columns("ad_per_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Inv_Ind_Per.Columns("ad_initialvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_incinvest").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_redinvest").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_reqvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_goesbust").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Inv_Ind_Per.Columns("ad_bustvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_return").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_retvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_finalvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_redinbuildcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_redinriskcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Per.Columns("ad_redinjobdelay").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'format dgv_inv_ind_job
        DGV_Inv_Ind_Job.Columns("joo_jobnum_disp").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Inv_Ind_Job.Columns("ad_countryid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Inv_Ind_Job.Columns("ad_per_disp_ind_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Inv_Ind_Job.Columns("ad_redinbuildcost_ind_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Job.Columns("ad_perredinbuildcost_ind_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Job.Columns("ad_redinriskcost_ind_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Job.Columns("ad_perredinriskcost_ind_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Job.Columns("ad_redinjobdelay_ind_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Inv_Ind_Job.Columns("ad_perredinjobdelay_ind_job").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        'setup the initial screen
        Select Case g_mode_string(1, 1)
            Case "OPERATIONAL"
                lbl_choice_Click(lbl_choice_op, System.EventArgs.Empty)
            Case "SHAREHOLDERS"
                lbl_choice_Click(lbl_choice_shr, System.EventArgs.Empty)
            Case "INVESTMENTS"
                lbl_choice_Click(lbl_choice_inv, System.EventArgs.Empty)
            Case "FIN"
        End Select
    End Sub

    Private Sub Mnu_Management_Consultants_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Management_Consultants_Report.Click
        'ensure that the management consultants report is left in the fin chosen mode
        g_mode_string(1, 1) = "FIXED"
        g_mode_string(1, 2) = "FIN"
        'ensure that the listboxes are set so that all will be output from the management consultants report
        g_mode_string(2, 1) = "CHOICE"
        g_mode_string(2, 2) = "[ALL]"
        g_mode_string(3, 1) = "CHOICE"
        g_mode_string(3, 2) = "[ALL]"
        g_mode_string(4, 1) = "CHOICE"
        g_mode_string(4, 2) = "[ALL]"
        g_mode_string(5, 1) = "CHOICE"
        g_mode_string(5, 2) = "[ALL]"
        ' The dark colour is the one lbl_choice_Click gives only to the selected tab, so this test
        ' tells which panel is showing. Because that handler resets every label first, at most one
        ' of these two tests can be true. Either one replaces the "[ALL]" in row 4 with the name
        ' of the section on screen.
        If lbl_choice_shr.BackColor = Color.FromArgb(107, 99, 61) Then
            g_mode_string(4, 2) = "SHARE_PRICE"
        End If
        If lbl_choice_inv.BackColor = Color.FromArgb(107, 99, 61) Then
            g_mode_string(4, 2) = "INVESTMENTS"
        End If
        ' Setting a default form instance to Nothing makes the next reference create a fresh form.
        ' Show therefore opens a new report built from the g_mode_string values just written, not
        ' the previously open one.
        EiFrmTemAnaMcr.Close()
        EiFrmTemAnaMcr = Nothing
        EiFrmTemAnaMcr.Show()
    End Sub

    Private Sub Mnu_Graphical_Analysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Graphical_Analysis.Click
        ' The same close, clear and show pattern always gives the graphical analysis a newly
        ' created form.
        EiFrmTemAnaFinPerfGra.Close()
        EiFrmTemAnaFinPerfGra = Nothing
        EiFrmTemAnaFinPerfGra.Show()
    End Sub

    ''' <summary>
    ''' One handler serves all three tab labels and also the direct calls from Load. Resetting every
    ''' label and panel first means only the clicked tab is highlighted and only its panel is
    ''' visible. Menu handlers rely on this when they test BackColor.
    ''' </summary>
    Private Sub lbl_choice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_choice_shr.Click, lbl_choice_op.Click, lbl_choice_inv.Click
        Dim lb As Label
        Dim lb_name As String
        lb = CType(sender, Label)
        'reset all the labels background and fore colors
        lbl_choice_op.ForeColor = Color.Black
        ' The light colour marks an unselected tab. Its RGB value must differ from the dark
        ' selected colour, because the menu handlers compare against the dark one.
        lbl_choice_op.BackColor = Color.FromArgb(206, 200, 170)
        lbl_choice_shr.ForeColor = Color.Black
        lbl_choice_shr.BackColor = Color.FromArgb(206, 200, 170)
        lbl_choice_inv.ForeColor = Color.Black
        lbl_choice_inv.BackColor = Color.FromArgb(206, 200, 170)
        'reset all the panels to invisible
        Pan_Op.Visible = False
        Pan_Shr.Visible = False
        Pan_Inv.Visible = False
        'setup the chosen label, back and foreground colors, and visibility
        lb.ForeColor = Color.White
        lb.BackColor = Color.FromArgb(107, 99, 61)
        ' The choice is made on the label's Name, so renaming a label in the designer without
        ' updating these cases would leave every panel hidden.
        lb_name = lb.Name
        Select Case lb_name
            Case "lbl_choice_op"
                Pan_Op.Visible = True
            Case "lbl_choice_shr"
                Pan_Shr.Visible = True
            Case "lbl_choice_inv"
                Pan_Inv.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Entering a row passes its index and grid number 1 to Setup_Options_Op, the same call Load
    ''' makes for the last row.
    ''' </summary>
    Private Sub Dgv_Op_Sum_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgv_Op_Sum.RowEnter
        Setup_Options_Op(e.RowIndex, 1)
    End Sub

    ''' <summary>
    ''' The assets grid shares Setup_Options_Op with the summary grid. The second argument, 2, tells
    ''' it which grid raised the row change.
    ''' </summary>
    Private Sub Dgv_Op_Al_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Op_Al.RowEnter
        Setup_Options_Op(e.RowIndex, 2)
    End Sub

End Class
