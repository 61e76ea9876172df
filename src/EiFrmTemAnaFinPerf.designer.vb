Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Management_Consultants_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Graphical_Analysis = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bindingsource_Op = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Shr = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Inv_Ind_Per = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Inv_Sum_Det = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Inv_Sum = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Inv_Ind_Job = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_shr = New System.Windows.Forms.Label()
        Me.lbl_choice_op = New System.Windows.Forms.Label()
        Me.lbl_choice_inv = New System.Windows.Forms.Label()
        Me.Pan_Op = New System.Windows.Forms.Panel()
        Me.LB_Op = New System.Windows.Forms.ListBox()
        Me.Pan_Op_Sum = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Dgv_Op_Sum = New System.Windows.Forms.DataGridView()
        Me.tsf_per_op_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status_op_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr_op_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_totalvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_jobcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_gp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_gppercost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_overheadcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_ovhpercost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_opnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_oppercost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_shrprc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_divpercost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_compvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_fwdwrk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_fwdmrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Op_Sum_Details = New System.Windows.Forms.Panel()
        Me.Btn_DD_Fw = New System.Windows.Forms.Button()
        Me.Btn_DD_Oi = New System.Windows.Forms.Button()
        Me.Btn_DD_Ci = New System.Windows.Forms.Button()
        Me.Btn_DD_Corp = New System.Windows.Forms.Button()
        Me.Btn_DD_Ovh = New System.Windows.Forms.Button()
        Me.Btn_DD_Retr = New System.Windows.Forms.Button()
        Me.Btn_DD_Reth = New System.Windows.Forms.Button()
        Me.Btn_DD_Cst = New System.Windows.Forms.Button()
        Me.Btn_DD_Ecb = New System.Windows.Forms.Button()
        Me.Btn_DD_Mv = New System.Windows.Forms.Button()
        Me.lbltsf_fwdmrg = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lbltsf_fwdwrk = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_oppercosts = New System.Windows.Forms.Label()
        Me.lbltsf_opnit = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbltsf_overdraftint = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbltsf_creditint = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbltsf_corptaxpaid = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbltsf_opbit = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_ovhpercosts = New System.Windows.Forms.Label()
        Me.lbltsf_overheadcost = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_gppercosts = New System.Windows.Forms.Label()
        Me.lbltsf_gp = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbltsf_jobcost = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_totalvalue = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbltsf_retrepaid = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbltsf_retheld = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbltsf_bonusearlycomplete = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbltsf_meaval = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Pan_Op_Al = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Pan_Op_Al_Details = New System.Windows.Forms.Panel()
        Me.Btn_DD_Cv = New System.Windows.Forms.Button()
        Me.Btn_DD_Ir = New System.Windows.Forms.Button()
        Me.Btn_DD_Ce = New System.Windows.Forms.Button()
        Me.Btn_DD_Mrict = New System.Windows.Forms.Button()
        Me.Btn_DD_Ifd = New System.Windows.Forms.Button()
        Me.lbltsf_compvalue = New System.Windows.Forms.Label()
        Me.lbltsf_investval_2 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lbltsf_capbseval_2 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lbltsf_cashaccbal_2 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lbl_ir = New System.Windows.Forms.Label()
        Me.lbltsf_investval_1 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lbltsf_investret = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lbltsf_investredct = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lbltsf_investredfd = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lbltsf_investincfd = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lbltsf_initinvestval = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lbltsf_capbseval_1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lbltsf_capbsedeprate = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lbltsf_capbseutilised = New System.Windows.Forms.Label()
        Me.lbltsf_capbsedepval = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbl_capbsewhenbidding = New System.Windows.Forms.Label()
        Me.lbltsf_redcapbse = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lbltsf_inccapbse = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lbltsf_initcapbseval = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbltsf_cashaccbal_1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbltsf_opnit_b = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lbltsf_investbustvalue = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lbl_ifd = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lbltsf_initcashaccbal = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.DGV_Op_Al = New System.Windows.Forms.DataGridView()
        Me.tsf_per_op_al = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status_op_al = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr_op_al = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initcashaccbal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchgcashaccbal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_cashaccbal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initcapbseval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchgcapbseval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_capbseval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initinvestval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchginvestval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_investval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_gr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initcompvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchgcompvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_compvalue_op_al = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Shr = New System.Windows.Forms.Panel()
        Me.LB_Shr = New System.Windows.Forms.ListBox()
        Me.Pan_Shr_Sum = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.DGV_Shr_Sum = New System.Windows.Forms.DataGridView()
        Me.tsf_per_shr_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status_shr_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr_shr_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initshrprc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_shrprcaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_shrprc_shr_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_numshares = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_equity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetodiv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetocv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetofm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetogr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetowe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Shr_Oth = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.DGV_Shr_Oth = New System.Windows.Forms.DataGridView()
        Me.tsf_per_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initcompvalue_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchgcompvalue_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_compvalue_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetocv_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initfwdmrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchgfwdmrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_fwdmrg_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetofm_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initgr_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdChangeGrowthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransferGrowthShareOtherColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetogr_shr_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Shr_Div = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.DGV_Shr_Div = New System.Windows.Forms.DataGridView()
        Me.tsf_per_shr_div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status_shr_div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr_shr_div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initshrexpleveldesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initequity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_divpaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_divperequity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetodiv_shr_div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Inv = New System.Windows.Forms.Panel()
        Me.Pan_Inv_Ind_Details = New System.Windows.Forms.Panel()
        Me.lbl_benrc_tot = New System.Windows.Forms.Label()
        Me.lbl_benbc_tot = New System.Windows.Forms.Label()
        Me.lbl_benpertot_ws = New System.Windows.Forms.Label()
        Me.lbl_benrc_ws = New System.Windows.Forms.Label()
        Me.lbl_benbc_ws = New System.Windows.Forms.Label()
        Me.lbl_benpertot_ene = New System.Windows.Forms.Label()
        Me.lbl_benrc_ene = New System.Windows.Forms.Label()
        Me.lbl_benbc_ene = New System.Windows.Forms.Label()
        Me.lbl_benpertot_tra = New System.Windows.Forms.Label()
        Me.lbl_benrc_tra = New System.Windows.Forms.Label()
        Me.lbl_benbc_tra = New System.Windows.Forms.Label()
        Me.lbl_benpertot_bc = New System.Windows.Forms.Label()
        Me.lbl_benrc_bc = New System.Windows.Forms.Label()
        Me.lbl_benbc_bc = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.lbl_benpertot_ind = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lbl_benrc_ind = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.lbl_benbc_ind = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.lblinv_desc = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lblinv_profile = New System.Windows.Forms.Label()
        Me.LB_Inv = New System.Windows.Forms.ListBox()
        Me.Pan_Inv_Ind_Per = New System.Windows.Forms.Panel()
        Me.DGV_Inv_Ind_Per = New System.Windows.Forms.DataGridView()
        Me.inv_name_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_per_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_initialvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_incinvest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_redinvest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_reqvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_goesbust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_bustvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_return = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_retvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_finalvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_redinbuildcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_redinriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_redinjobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inv_num_ind_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Pan_Inv_Ind_Job = New System.Windows.Forms.Panel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.DGV_Inv_Ind_Job = New System.Windows.Forms.DataGridView()
        Me.inv_name_disp_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobstatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_countryid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_per_disp_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_redinbuildcost_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perredinbuildcost_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_redinriskcost_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perredinriskcost_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_redinjobdelay_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perredinjobdelay_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inv_num_ind_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Pan_Inv_Sum = New System.Windows.Forms.Panel()
        Me.Pan_Inv_Sum_Details = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Dgv_Inv_Sum_Det = New System.Windows.Forms.DataGridView()
        Me.inv_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalInvestmentPercentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_initialvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_incinvest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_redinvest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_reqvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.goesbust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_bustvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_return = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_retvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_finalvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_redinbuildcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_redinriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_redinjobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ti_goesbust = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.DGV_Inv_Sum = New System.Windows.Forms.DataGridView()
        Me.tsf_per_inv_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status_inv_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr_inv_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numinvmade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numceasetrading = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_amountinvested = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_returnvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_returnperjobcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_buildcostreduction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_bcredperjobcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_riskcostreduction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_rcredperjobcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_delayreduction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Menu_Main.SuspendLayout()
        CType(Me.Bindingsource_Op, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Shr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Inv_Ind_Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Inv_Sum_Det, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Inv_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Inv_Ind_Job, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Op.SuspendLayout()
        Me.Pan_Op_Sum.SuspendLayout()
        CType(Me.Dgv_Op_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Op_Sum_Details.SuspendLayout()
        Me.Pan_Op_Al.SuspendLayout()
        Me.Pan_Op_Al_Details.SuspendLayout()
        CType(Me.DGV_Op_Al, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Shr.SuspendLayout()
        Me.Pan_Shr_Sum.SuspendLayout()
        CType(Me.DGV_Shr_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Shr_Oth.SuspendLayout()
        CType(Me.DGV_Shr_Oth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Shr_Div.SuspendLayout()
        CType(Me.DGV_Shr_Div, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Inv.SuspendLayout()
        Me.Pan_Inv_Ind_Details.SuspendLayout()
        Me.Pan_Inv_Ind_Per.SuspendLayout()
        CType(Me.DGV_Inv_Ind_Per, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Inv_Ind_Job.SuspendLayout()
        CType(Me.DGV_Inv_Ind_Job, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Inv_Sum.SuspendLayout()
        Me.Pan_Inv_Sum_Details.SuspendLayout()
        CType(Me.Dgv_Inv_Sum_Det, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Inv_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Management_Consultants_Report, Me.Mnu_Graphical_Analysis})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Management_Consultants_Report
        '
        Me.Mnu_Management_Consultants_Report.Name = "Mnu_Management_Consultants_Report"
        Me.Mnu_Management_Consultants_Report.Size = New System.Drawing.Size(199, 20)
        Me.Mnu_Management_Consultants_Report.Text = "Management consultants report"
        '
        'Mnu_Graphical_Analysis
        '
        Me.Mnu_Graphical_Analysis.Name = "Mnu_Graphical_Analysis"
        Me.Mnu_Graphical_Analysis.Size = New System.Drawing.Size(123, 20)
        Me.Mnu_Graphical_Analysis.Text = "Graphical analysis"
        '
        'Bindingsource_Op
        '
        Me.Bindingsource_Op.AllowNew = False
        Me.Bindingsource_Op.Sort = ""
        '
        'BindingSource_Shr
        '
        Me.BindingSource_Shr.AllowNew = False
        Me.BindingSource_Shr.Sort = ""
        '
        'BindingSource_Inv_Ind_Per
        '
        Me.BindingSource_Inv_Ind_Per.AllowNew = False
        Me.BindingSource_Inv_Ind_Per.Sort = ""
        '
        'BindingSource_Inv_Sum_Det
        '
        Me.BindingSource_Inv_Sum_Det.AllowNew = False
        Me.BindingSource_Inv_Sum_Det.Sort = ""
        '
        'BindingSource_Inv_Sum
        '
        Me.BindingSource_Inv_Sum.AllowNew = False
        Me.BindingSource_Inv_Sum.Sort = ""
        '
        'BindingSource_Inv_Ind_Job
        '
        Me.BindingSource_Inv_Ind_Job.AllowNew = False
        Me.BindingSource_Inv_Ind_Job.Sort = ""
        '
        'lbl_choice_shr
        '
        Me.lbl_choice_shr.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_shr.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_shr.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_shr.Location = New System.Drawing.Point(200, 30)
        Me.lbl_choice_shr.Name = "lbl_choice_shr"
        Me.lbl_choice_shr.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_shr.TabIndex = 2
        Me.lbl_choice_shr.Text = "SHAREHOLDERS"
        Me.lbl_choice_shr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_shr.UseMnemonic = False
        '
        'lbl_choice_op
        '
        Me.lbl_choice_op.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_op.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_op.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_op.Location = New System.Drawing.Point(5, 30)
        Me.lbl_choice_op.Name = "lbl_choice_op"
        Me.lbl_choice_op.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_op.TabIndex = 0
        Me.lbl_choice_op.Text = "OPERATIONAL"
        Me.lbl_choice_op.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_op.UseMnemonic = False
        '
        'lbl_choice_inv
        '
        Me.lbl_choice_inv.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_inv.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_inv.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_inv.Location = New System.Drawing.Point(395, 30)
        Me.lbl_choice_inv.Name = "lbl_choice_inv"
        Me.lbl_choice_inv.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_inv.TabIndex = 4
        Me.lbl_choice_inv.Text = "INVESTMENTS"
        Me.lbl_choice_inv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_inv.UseMnemonic = False
        '
        'Pan_Op
        '
        Me.Pan_Op.Controls.Add(Me.LB_Op)
        Me.Pan_Op.Controls.Add(Me.Pan_Op_Sum)
        Me.Pan_Op.Controls.Add(Me.Pan_Op_Al)
        Me.Pan_Op.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Op.Name = "Pan_Op"
        Me.Pan_Op.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Op.TabIndex = 144
        '
        'LB_Op
        '
        Me.LB_Op.BackColor = System.Drawing.Color.White
        Me.LB_Op.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Op.ForeColor = System.Drawing.Color.Black
        Me.LB_Op.FormattingEnabled = True
        Me.LB_Op.Items.AddRange(New Object() {"Summary", "Assets and liabilities"})
        Me.LB_Op.Location = New System.Drawing.Point(1, 0)
        Me.LB_Op.Name = "LB_Op"
        Me.LB_Op.Size = New System.Drawing.Size(133, 26)
        Me.LB_Op.TabIndex = 6
        '
        'Pan_Op_Sum
        '
        Me.Pan_Op_Sum.Controls.Add(Me.Label8)
        Me.Pan_Op_Sum.Controls.Add(Me.Label1)
        Me.Pan_Op_Sum.Controls.Add(Me.Label42)
        Me.Pan_Op_Sum.Controls.Add(Me.Dgv_Op_Sum)
        Me.Pan_Op_Sum.Controls.Add(Me.Pan_Op_Sum_Details)
        Me.Pan_Op_Sum.Location = New System.Drawing.Point(2, 33)
        Me.Pan_Op_Sum.Name = "Pan_Op_Sum"
        Me.Pan_Op_Sum.Size = New System.Drawing.Size(982, 582)
        Me.Pan_Op_Sum.TabIndex = 134
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(754, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 15)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "Shareholders"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(483, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 15)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "Company performance"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(197, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(285, 15)
        Me.Label42.TabIndex = 124
        Me.Label42.Text = "Job performance"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Op_Sum
        '
        Me.Dgv_Op_Sum.AllowUserToAddRows = False
        Me.Dgv_Op_Sum.AllowUserToDeleteRows = False
        Me.Dgv_Op_Sum.AllowUserToResizeColumns = False
        Me.Dgv_Op_Sum.AllowUserToResizeRows = False
        Me.Dgv_Op_Sum.AutoGenerateColumns = False
        Me.Dgv_Op_Sum.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Op_Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Op_Sum.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Op_Sum.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Op_Sum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per_op_sum, Me.per_status_op_sum, Me.per_yearqtr_op_sum, Me.ad_totalvalue, Me.tsf_jobcost, Me.tsf_gp, Me.ad_gppercost, Me.tsf_overheadcost, Me.ad_ovhpercost, Me.tsf_opnit, Me.ad_oppercost, Me.tsf_shrprc, Me.ad_divpercost, Me.tsf_compvalue, Me.tsf_fwdwrk, Me.tsf_fwdmrg})
        Me.Dgv_Op_Sum.DataSource = Me.Bindingsource_Op
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Op_Sum.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Op_Sum.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Op_Sum.Location = New System.Drawing.Point(2, 16)
        Me.Dgv_Op_Sum.MultiSelect = False
        Me.Dgv_Op_Sum.Name = "Dgv_Op_Sum"
        Me.Dgv_Op_Sum.ReadOnly = True
        Me.Dgv_Op_Sum.RowHeadersVisible = False
        Me.Dgv_Op_Sum.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Op_Sum.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Op_Sum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Op_Sum.Size = New System.Drawing.Size(966, 360)
        Me.Dgv_Op_Sum.TabIndex = 8
        '
        'tsf_per_op_sum
        '
        Me.tsf_per_op_sum.DataPropertyName = "tsf_per"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tsf_per_op_sum.DefaultCellStyle = DataGridViewCellStyle3
        Me.tsf_per_op_sum.HeaderText = "Period"
        Me.tsf_per_op_sum.Name = "tsf_per_op_sum"
        Me.tsf_per_op_sum.ReadOnly = True
        Me.tsf_per_op_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_per_op_sum.Width = 45
        '
        'per_status_op_sum
        '
        Me.per_status_op_sum.DataPropertyName = "per_status"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status_op_sum.DefaultCellStyle = DataGridViewCellStyle4
        Me.per_status_op_sum.HeaderText = "Status"
        Me.per_status_op_sum.Name = "per_status_op_sum"
        Me.per_status_op_sum.ReadOnly = True
        Me.per_status_op_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status_op_sum.Width = 80
        '
        'per_yearqtr_op_sum
        '
        Me.per_yearqtr_op_sum.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr_op_sum.DefaultCellStyle = DataGridViewCellStyle5
        Me.per_yearqtr_op_sum.HeaderText = "Year/qtr"
        Me.per_yearqtr_op_sum.Name = "per_yearqtr_op_sum"
        Me.per_yearqtr_op_sum.ReadOnly = True
        Me.per_yearqtr_op_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr_op_sum.Width = 70
        '
        'ad_totalvalue
        '
        Me.ad_totalvalue.DataPropertyName = "ad_totalvalue"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_totalvalue.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_totalvalue.HeaderText = "Total value"
        Me.ad_totalvalue.Name = "ad_totalvalue"
        Me.ad_totalvalue.ReadOnly = True
        Me.ad_totalvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_totalvalue.Width = 75
        '
        'tsf_jobcost
        '
        Me.tsf_jobcost.DataPropertyName = "tsf_jobcost"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_jobcost.DefaultCellStyle = DataGridViewCellStyle7
        Me.tsf_jobcost.HeaderText = "Total cost"
        Me.tsf_jobcost.Name = "tsf_jobcost"
        Me.tsf_jobcost.ReadOnly = True
        Me.tsf_jobcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_jobcost.Width = 75
        '
        'tsf_gp
        '
        Me.tsf_gp.DataPropertyName = "tsf_gp"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_gp.DefaultCellStyle = DataGridViewCellStyle8
        Me.tsf_gp.HeaderText = "Gross profit"
        Me.tsf_gp.Name = "tsf_gp"
        Me.tsf_gp.ReadOnly = True
        Me.tsf_gp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_gp.Width = 75
        '
        'ad_gppercost
        '
        Me.ad_gppercost.DataPropertyName = "ad_gppercost"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_gppercost.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_gppercost.HeaderText = "GP % of cost"
        Me.ad_gppercost.Name = "ad_gppercost"
        Me.ad_gppercost.ReadOnly = True
        Me.ad_gppercost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_gppercost.Width = 60
        '
        'tsf_overheadcost
        '
        Me.tsf_overheadcost.DataPropertyName = "tsf_overheadcost"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_overheadcost.DefaultCellStyle = DataGridViewCellStyle10
        Me.tsf_overheadcost.HeaderText = "Overhead costs"
        Me.tsf_overheadcost.Name = "tsf_overheadcost"
        Me.tsf_overheadcost.ReadOnly = True
        Me.tsf_overheadcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_overheadcost.Width = 75
        '
        'ad_ovhpercost
        '
        Me.ad_ovhpercost.DataPropertyName = "ad_ovhpercost"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_ovhpercost.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_ovhpercost.HeaderText = "OVH % of cost"
        Me.ad_ovhpercost.Name = "ad_ovhpercost"
        Me.ad_ovhpercost.ReadOnly = True
        Me.ad_ovhpercost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_ovhpercost.Width = 60
        '
        'tsf_opnit
        '
        Me.tsf_opnit.DataPropertyName = "tsf_opnit"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_opnit.DefaultCellStyle = DataGridViewCellStyle12
        Me.tsf_opnit.HeaderText = "Net operating profit"
        Me.tsf_opnit.Name = "tsf_opnit"
        Me.tsf_opnit.ReadOnly = True
        Me.tsf_opnit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_opnit.Width = 75
        '
        'ad_oppercost
        '
        Me.ad_oppercost.DataPropertyName = "ad_oppercost"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_oppercost.DefaultCellStyle = DataGridViewCellStyle13
        Me.ad_oppercost.HeaderText = "NOP % of cost"
        Me.ad_oppercost.Name = "ad_oppercost"
        Me.ad_oppercost.ReadOnly = True
        Me.ad_oppercost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_oppercost.Width = 60
        '
        'tsf_shrprc
        '
        Me.tsf_shrprc.DataPropertyName = "tsf_shrprc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_shrprc.DefaultCellStyle = DataGridViewCellStyle14
        Me.tsf_shrprc.HeaderText = "Share price"
        Me.tsf_shrprc.Name = "tsf_shrprc"
        Me.tsf_shrprc.ReadOnly = True
        Me.tsf_shrprc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_shrprc.Width = 60
        '
        'ad_divpercost
        '
        Me.ad_divpercost.DataPropertyName = "ad_divpercost"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_divpercost.DefaultCellStyle = DataGridViewCellStyle15
        Me.ad_divpercost.HeaderText = "DIV % of cost"
        Me.ad_divpercost.Name = "ad_divpercost"
        Me.ad_divpercost.ReadOnly = True
        Me.ad_divpercost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_divpercost.Width = 60
        '
        'tsf_compvalue
        '
        Me.tsf_compvalue.DataPropertyName = "tsf_compvalue"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_compvalue.DefaultCellStyle = DataGridViewCellStyle16
        Me.tsf_compvalue.HeaderText = "Company value"
        Me.tsf_compvalue.Name = "tsf_compvalue"
        Me.tsf_compvalue.ReadOnly = True
        Me.tsf_compvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_compvalue.Width = 75
        '
        'tsf_fwdwrk
        '
        Me.tsf_fwdwrk.DataPropertyName = "tsf_fwdwrk"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_fwdwrk.DefaultCellStyle = DataGridViewCellStyle17
        Me.tsf_fwdwrk.HeaderText = "Forward workload"
        Me.tsf_fwdwrk.Name = "tsf_fwdwrk"
        Me.tsf_fwdwrk.ReadOnly = True
        Me.tsf_fwdwrk.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_fwdwrk.Visible = False
        Me.tsf_fwdwrk.Width = 75
        '
        'tsf_fwdmrg
        '
        Me.tsf_fwdmrg.DataPropertyName = "tsf_fwdmrg"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_fwdmrg.DefaultCellStyle = DataGridViewCellStyle18
        Me.tsf_fwdmrg.HeaderText = "Forward margin"
        Me.tsf_fwdmrg.Name = "tsf_fwdmrg"
        Me.tsf_fwdmrg.ReadOnly = True
        Me.tsf_fwdmrg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_fwdmrg.Visible = False
        Me.tsf_fwdmrg.Width = 75
        '
        'Pan_Op_Sum_Details
        '
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Fw)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Oi)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Ci)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Corp)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Ovh)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Retr)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Reth)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Cst)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Ecb)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Btn_DD_Mv)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_fwdmrg)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label22)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_fwdwrk)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label19)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label20)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbl_oppercosts)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_opnit)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label18)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_overdraftint)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label17)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_creditint)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label16)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_corptaxpaid)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label15)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_opbit)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label14)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbl_ovhpercosts)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_overheadcost)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label12)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label13)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbl_gppercosts)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_gp)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label7)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_jobcost)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label6)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbl_totalvalue)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label5)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_retrepaid)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label4)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_retheld)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label3)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_bonusearlycomplete)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label2)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.lbltsf_meaval)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label51)
        Me.Pan_Op_Sum_Details.Controls.Add(Me.Label9)
        Me.Pan_Op_Sum_Details.Location = New System.Drawing.Point(1, 387)
        Me.Pan_Op_Sum_Details.Name = "Pan_Op_Sum_Details"
        Me.Pan_Op_Sum_Details.Size = New System.Drawing.Size(984, 183)
        Me.Pan_Op_Sum_Details.TabIndex = 172
        Me.Pan_Op_Sum_Details.Visible = False
        '
        'Btn_DD_Fw
        '
        Me.Btn_DD_Fw.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Fw.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Fw.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Fw.Location = New System.Drawing.Point(955, 24)
        Me.Btn_DD_Fw.Name = "Btn_DD_Fw"
        Me.Btn_DD_Fw.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Fw.TabIndex = 28
        Me.Btn_DD_Fw.Text = "?"
        Me.Btn_DD_Fw.UseMnemonic = False
        Me.Btn_DD_Fw.UseVisualStyleBackColor = False
        '
        'Btn_DD_Oi
        '
        Me.Btn_DD_Oi.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Oi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Oi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Oi.Location = New System.Drawing.Point(581, 100)
        Me.Btn_DD_Oi.Name = "Btn_DD_Oi"
        Me.Btn_DD_Oi.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Oi.TabIndex = 26
        Me.Btn_DD_Oi.Text = "?"
        Me.Btn_DD_Oi.UseMnemonic = False
        Me.Btn_DD_Oi.UseVisualStyleBackColor = False
        '
        'Btn_DD_Ci
        '
        Me.Btn_DD_Ci.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ci.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ci.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ci.Location = New System.Drawing.Point(581, 79)
        Me.Btn_DD_Ci.Name = "Btn_DD_Ci"
        Me.Btn_DD_Ci.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Ci.TabIndex = 24
        Me.Btn_DD_Ci.Text = "?"
        Me.Btn_DD_Ci.UseMnemonic = False
        Me.Btn_DD_Ci.UseVisualStyleBackColor = False
        '
        'Btn_DD_Corp
        '
        Me.Btn_DD_Corp.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Corp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Corp.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Corp.Location = New System.Drawing.Point(581, 60)
        Me.Btn_DD_Corp.Name = "Btn_DD_Corp"
        Me.Btn_DD_Corp.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Corp.TabIndex = 22
        Me.Btn_DD_Corp.Text = "?"
        Me.Btn_DD_Corp.UseMnemonic = False
        Me.Btn_DD_Corp.UseVisualStyleBackColor = False
        '
        'Btn_DD_Ovh
        '
        Me.Btn_DD_Ovh.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ovh.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ovh.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ovh.Location = New System.Drawing.Point(581, 24)
        Me.Btn_DD_Ovh.Name = "Btn_DD_Ovh"
        Me.Btn_DD_Ovh.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Ovh.TabIndex = 20
        Me.Btn_DD_Ovh.Text = "?"
        Me.Btn_DD_Ovh.UseMnemonic = False
        Me.Btn_DD_Ovh.UseVisualStyleBackColor = False
        '
        'Btn_DD_Retr
        '
        Me.Btn_DD_Retr.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Retr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Retr.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Retr.Location = New System.Drawing.Point(246, 82)
        Me.Btn_DD_Retr.Name = "Btn_DD_Retr"
        Me.Btn_DD_Retr.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Retr.TabIndex = 16
        Me.Btn_DD_Retr.Text = "?"
        Me.Btn_DD_Retr.UseMnemonic = False
        Me.Btn_DD_Retr.UseVisualStyleBackColor = False
        '
        'Btn_DD_Reth
        '
        Me.Btn_DD_Reth.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Reth.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Reth.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Reth.Location = New System.Drawing.Point(246, 62)
        Me.Btn_DD_Reth.Name = "Btn_DD_Reth"
        Me.Btn_DD_Reth.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Reth.TabIndex = 14
        Me.Btn_DD_Reth.Text = "?"
        Me.Btn_DD_Reth.UseMnemonic = False
        Me.Btn_DD_Reth.UseVisualStyleBackColor = False
        '
        'Btn_DD_Cst
        '
        Me.Btn_DD_Cst.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Cst.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Cst.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Cst.Location = New System.Drawing.Point(246, 118)
        Me.Btn_DD_Cst.Name = "Btn_DD_Cst"
        Me.Btn_DD_Cst.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Cst.TabIndex = 18
        Me.Btn_DD_Cst.Text = "?"
        Me.Btn_DD_Cst.UseMnemonic = False
        Me.Btn_DD_Cst.UseVisualStyleBackColor = False
        '
        'Btn_DD_Ecb
        '
        Me.Btn_DD_Ecb.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ecb.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ecb.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ecb.Location = New System.Drawing.Point(246, 43)
        Me.Btn_DD_Ecb.Name = "Btn_DD_Ecb"
        Me.Btn_DD_Ecb.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Ecb.TabIndex = 12
        Me.Btn_DD_Ecb.Text = "?"
        Me.Btn_DD_Ecb.UseMnemonic = False
        Me.Btn_DD_Ecb.UseVisualStyleBackColor = False
        '
        'Btn_DD_Mv
        '
        Me.Btn_DD_Mv.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Mv.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Mv.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Mv.Location = New System.Drawing.Point(246, 24)
        Me.Btn_DD_Mv.Name = "Btn_DD_Mv"
        Me.Btn_DD_Mv.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Mv.TabIndex = 10
        Me.Btn_DD_Mv.Text = "?"
        Me.Btn_DD_Mv.UseMnemonic = False
        Me.Btn_DD_Mv.UseVisualStyleBackColor = False
        '
        'lbltsf_fwdmrg
        '
        Me.lbltsf_fwdmrg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_fwdmrg.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_fwdmrg.Location = New System.Drawing.Point(873, 43)
        Me.lbltsf_fwdmrg.Name = "lbltsf_fwdmrg"
        Me.lbltsf_fwdmrg.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_fwdmrg.TabIndex = 326
        Me.lbltsf_fwdmrg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_fwdmrg.UseMnemonic = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(769, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 13)
        Me.Label22.TabIndex = 325
        Me.Label22.Text = "Forward margin:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_fwdwrk
        '
        Me.lbltsf_fwdwrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_fwdwrk.ForeColor = System.Drawing.Color.Black
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
