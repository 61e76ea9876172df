Partial Class EiFrmTemAnaJobInd
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaJobInd))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip
        Me.Mnu_Management_Consultants_Report = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Risk_Analysis = New System.Windows.Forms.ToolStripMenuItem
        Me.Btn_Bid_Details = New System.Windows.Forms.Button
        Me.BindingSource_Joor = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_joop = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Joo = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Toj = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_jp = New System.Windows.Forms.Label
        Me.lbl_choice_js = New System.Windows.Forms.Label
        Me.Pan_Jp = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Pan_Jp_Detail = New System.Windows.Forms.Panel
        Me.Btn_DD_Ildce = New System.Windows.Forms.Button
        Me.Btn_DD_Ildom = New System.Windows.Forms.Button
        Me.Btn_DD_Prj = New System.Windows.Forms.Button
        Me.Btn_DD_Mv = New System.Windows.Forms.Button
        Me.Btn_DD_Rsk = New System.Windows.Forms.Button
        Me.Btn_DD_Sc = New System.Windows.Forms.Button
        Me.Btn_DD_Bc = New System.Windows.Forms.Button
        Me.Btn_DD_Lats = New System.Windows.Forms.Button
        Me.Pan_Jp_Dc = New System.Windows.Forms.Panel
        Me.Btn_DD_Dc = New System.Windows.Forms.Button
        Me.ListBox11 = New System.Windows.Forms.ListBox
        Me.ListBox12 = New System.Windows.Forms.ListBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.lbltoj_descost = New System.Windows.Forms.Label
        Me.Pan_Completion_Ratio = New System.Windows.Forms.Panel
        Me.ListBox9 = New System.Windows.Forms.ListBox
        Me.lbltoj_compratio = New System.Windows.Forms.Label
        Me.ListBox10 = New System.Windows.Forms.ListBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.lbl_cumul_percentage_profit = New System.Windows.Forms.Label
        Me.lbltoj_cumulprofit = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.lbl_completion_schedule = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.lbltoj_actpercomp = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.lbl_per_percentage_profit = New System.Windows.Forms.Label
        Me.lbltoj_totprofit = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.lbltoj_totcost = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.lbltoj_totval = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.lbltoj_bonusearlycomplete = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.lbltoj_meaval = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.lbl_prjman_resignation = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.lbltoj_prjmanpc = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.lbltoj_prjmanreloc = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.lbltoj_prjmanrc = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.lbltoj_prjmanbonus = New System.Windows.Forms.Label
        Me.lbltoj_prjmanbonuscost = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.lbltoj_prjmansal = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.lbl_prjoverallgrading = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.lbltoj_prdname = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lbltoj_addlabsubpremium = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.lbltoj_addlabownlabpayoff = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.lbltoj_addlabtrainingcost = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.lbltoj_addlabcostec = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.lbltoj_addlabcostom = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.lbltoj_penalty = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lbltoj_adjriskcost = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lbltoj_actsitecost = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.lbltoj_actbldcost = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.lbltoj_efflab = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.lbltoj_inefflabovermanning = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Lbl_effective_pre_overmanning = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.lbltoj_inefflabdelay = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.lbltoj_totlaballoc = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.lbltoj_sublaballoc = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.lbltoj_ownlaballoc = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lbl_effective_labour_limit = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.lbl_overmanning_permitted = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lbl_planned_labour = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.JpKiPanel = New System.Windows.Forms.Panel
        Me.KiTwoLabel = New System.Windows.Forms.Label
        Me.lbl_ki_2_bullet = New System.Windows.Forms.Label
        Me.lbl_ki_1_bullet = New System.Windows.Forms.Label
        Me.KiOneLabel = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Dgv_Results_Jp = New System.Windows.Forms.DataGridView
        Me.ad_jobper = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_planlabman = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_planpercomp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_compper = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_compperdisp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_totlaballoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_inefflabdelay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_inefflabovermanning = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_efflab = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_actpercomp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_compstatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_totprofit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_profitpercost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_cumultotprofit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_cumulprofitpercost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JsPanel = New System.Windows.Forms.Panel
        Me.JdPanel = New System.Windows.Forms.Panel
        Me.RrPanel = New System.Windows.Forms.Panel
        Me.RrDataGridView = New System.Windows.Forms.DataGridView
        Me.joor_desc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joor_likelihooddesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joor_impactcost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bim_cost_reduction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joor_jobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joor_bimredcost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label14 = New System.Windows.Forms.Label
        Me.ListBox15 = New System.Windows.Forms.ListBox
        Me.ListBox16 = New System.Windows.Forms.ListBox
        Me.ClPanel = New System.Windows.Forms.Panel
        Me.ClTecPanel = New System.Windows.Forms.Panel
        Me.lbljoo_estlabman = New System.Windows.Forms.Label
        Me.lbljoo_estsitecost = New System.Windows.Forms.Label
        Me.lbljoo_estbldcost = New System.Windows.Forms.Label
        Me.ListBox13 = New System.Windows.Forms.ListBox
        Me.ListBox14 = New System.Windows.Forms.ListBox
        Me.ClDcPanel = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.lbljoo_estdesfee = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ClDataGridView = New System.Windows.Forms.DataGridView
        Me.joop_per = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joop_estbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joop_estsitecost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joop_estlabman = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joop_planpercomp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListBox17 = New System.Windows.Forms.ListBox
        Me.ListBox18 = New System.Windows.Forms.ListBox
        Me.Btn_Client_Details = New System.Windows.Forms.Button
        Me.BimLabel = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblcli_name = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lbljoo_sectdesc = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbljoo_desc = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DurationLabel = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbljoo_approxval = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbljoo_sizedesc = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbljoo_typedesc = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LocationLabel = New System.Windows.Forms.Label
        Me.label23 = New System.Windows.Forms.Label
        Me.lblcou_name = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TjiPerLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox
        Me.ListBox25 = New System.Windows.Forms.ListBox
        Me.ListBox26 = New System.Windows.Forms.ListBox
        Me.Pan_Js_Proc = New System.Windows.Forms.Panel
        Me.Pan_Js_Proc_Bi = New System.Windows.Forms.Panel
        Me.Pan_Bid_Ratios = New System.Windows.Forms.Panel
        Me.lbl_valratio = New System.Windows.Forms.Label
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.lbltji_clirelwhenbidding = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.ListBox23 = New System.Windows.Forms.ListBox
        Me.ListBox24 = New System.Windows.Forms.ListBox
        Me.Pan_Js_Proc_Br = New System.Windows.Forms.Panel
        Me.Label60 = New System.Windows.Forms.Label
        Me.Btn_Tender_Report = New System.Windows.Forms.Button
        Me.lbl_bidding_result = New System.Windows.Forms.Label
        Me.ListBox21 = New System.Windows.Forms.ListBox
        Me.ListBox22 = New System.Windows.Forms.ListBox
        Me.Pan_Js_Proc_Bs = New System.Windows.Forms.Panel
        Me.Btn_DD_Bid = New System.Windows.Forms.Button
        Me.BidLabel = New System.Windows.Forms.Label
        Me.lbltji_markup = New System.Windows.Forms.Label
        Me.lbltji_oncost = New System.Windows.Forms.Label
        Me.lbljoo_estsitecost_bid = New System.Windows.Forms.Label
        Me.lbljoo_estbldcost_bid = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ListBox19 = New System.Windows.Forms.ListBox
        Me.ListBox20 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.Pan_Js_Proc_Dc = New System.Windows.Forms.Panel
        Me.Btn_Design_Consultant_Details = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.lbljoo_estdesfee_bid = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblcod_name_bid = New System.Windows.Forms.Label
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Menu_Main.SuspendLayout()
        CType(Me.BindingSource_Joor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_joop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Joo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Toj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Jp.SuspendLayout()
        Me.Pan_Jp_Detail.SuspendLayout()
        Me.Pan_Jp_Dc.SuspendLayout()
        Me.Pan_Completion_Ratio.SuspendLayout()
        Me.JpKiPanel.SuspendLayout()
        CType(Me.Dgv_Results_Jp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JsPanel.SuspendLayout()
        Me.JdPanel.SuspendLayout()
        Me.RrPanel.SuspendLayout()
        CType(Me.RrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClPanel.SuspendLayout()
        Me.ClTecPanel.SuspendLayout()
        Me.ClDcPanel.SuspendLayout()
        CType(Me.ClDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Js_Proc.SuspendLayout()
        Me.Pan_Js_Proc_Bi.SuspendLayout()
        Me.Pan_Bid_Ratios.SuspendLayout()
        Me.Pan_Js_Proc_Br.SuspendLayout()
        Me.Pan_Js_Proc_Bs.SuspendLayout()
        Me.Pan_Js_Proc_Dc.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Management_Consultants_Report, Me.Mnu_Risk_Analysis})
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
        'Mnu_Risk_Analysis
        '
        Me.Mnu_Risk_Analysis.Name = "Mnu_Risk_Analysis"
        Me.Mnu_Risk_Analysis.Size = New System.Drawing.Size(93, 20)
        Me.Mnu_Risk_Analysis.Text = "Risk analysis"
        '
        'Btn_Bid_Details
        '
        Me.Btn_Bid_Details.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Bid_Details.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Bid_Details.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bid_Details.Location = New System.Drawing.Point(267, 164)
        Me.Btn_Bid_Details.Name = "Btn_Bid_Details"
        Me.Btn_Bid_Details.Size = New System.Drawing.Size(21, 16)
        Me.Btn_Bid_Details.TabIndex = 4
        Me.Btn_Bid_Details.Text = "?"
        Me.Btn_Bid_Details.UseVisualStyleBackColor = False
        '
        'BindingSource_Joor
        '
        Me.BindingSource_Joor.AllowNew = False
        Me.BindingSource_Joor.Sort = ""
        '
        'BindingSource_joop
        '
        Me.BindingSource_joop.AllowNew = False
        Me.BindingSource_joop.Sort = ""
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'BindingSource_Joo
        '
        Me.BindingSource_Joo.AllowNew = False
        Me.BindingSource_Joo.Sort = ""
        '
        'BindingSource_Toj
        '
        Me.BindingSource_Toj.AllowNew = False
        Me.BindingSource_Toj.Sort = ""
        '
        'lbl_choice_jp
        '
        Me.lbl_choice_jp.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_jp.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_jp.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_jp.Location = New System.Drawing.Point(200, 30)
        Me.lbl_choice_jp.Name = "lbl_choice_jp"
        Me.lbl_choice_jp.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_jp.TabIndex = 2
        Me.lbl_choice_jp.Text = "JOB PROGRESS"
        Me.lbl_choice_jp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_jp.UseMnemonic = False
        '
        'lbl_choice_js
        '
        Me.lbl_choice_js.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_js.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_js.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_js.Location = New System.Drawing.Point(5, 30)
        Me.lbl_choice_js.Name = "lbl_choice_js"
        Me.lbl_choice_js.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_js.TabIndex = 0
        Me.lbl_choice_js.Text = "JOB SUMMARY"
        Me.lbl_choice_js.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_js.UseMnemonic = False
        '
        'Pan_Jp
        '
        Me.Pan_Jp.Controls.Add(Me.Label34)
        Me.Pan_Jp.Controls.Add(Me.Label58)
        Me.Pan_Jp.Controls.Add(Me.Label59)
        Me.Pan_Jp.Controls.Add(Me.Pan_Jp_Detail)
        Me.Pan_Jp.Controls.Add(Me.JpKiPanel)
        Me.Pan_Jp.Controls.Add(Me.Label33)
        Me.Pan_Jp.Controls.Add(Me.Label43)
        Me.Pan_Jp.Controls.Add(Me.Dgv_Results_Jp)
        Me.Pan_Jp.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Jp.Name = "Pan_Jp"
        Me.Pan_Jp.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Jp.TabIndex = 146
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(847, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(129, 15)
        Me.Label34.TabIndex = 294
        Me.Label34.Text = "Cumulative"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(727, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(249, 15)
        Me.Label58.TabIndex = 293
        Me.Label58.Text = "Profit analysis"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(727, 17)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(119, 15)
        Me.Label59.TabIndex = 292
        Me.Label59.Text = "By period"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Jp_Detail
        '
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Ildce)
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Ildom)
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Prj)
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Mv)
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Rsk)
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Sc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Bc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Btn_DD_Lats)
        Me.Pan_Jp_Detail.Controls.Add(Me.Pan_Jp_Dc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Pan_Completion_Ratio)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_cumul_percentage_profit)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_cumulprofit)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label83)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_completion_schedule)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label48)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label42)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_actpercomp)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label81)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_per_percentage_profit)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_totprofit)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label80)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_totcost)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label79)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_totval)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label78)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_bonusearlycomplete)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label77)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_meaval)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label75)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_prjman_resignation)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label66)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_prjmanpc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label76)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_prjmanreloc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label74)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_prjmanrc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label72)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_prjmanbonus)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_prjmanbonuscost)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label71)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_prjmansal)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label70)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_prjoverallgrading)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label69)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_prdname)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label68)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label61)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_addlabsubpremium)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label67)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_addlabownlabpayoff)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label65)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_addlabtrainingcost)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label64)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_addlabcostec)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label63)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_addlabcostom)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label62)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label54)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_penalty)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label31)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_adjriskcost)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label32)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_actsitecost)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label57)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label56)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_actbldcost)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label55)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label53)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label50)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_efflab)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label52)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_inefflabovermanning)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label51)
        Me.Pan_Jp_Detail.Controls.Add(Me.Lbl_effective_pre_overmanning)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label49)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_inefflabdelay)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label47)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_totlaballoc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label45)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_sublaballoc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label46)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbltoj_ownlaballoc)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label44)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label38)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_effective_labour_limit)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label41)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_overmanning_permitted)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label40)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label35)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label37)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label36)
        Me.Pan_Jp_Detail.Controls.Add(Me.lbl_planned_labour)
        Me.Pan_Jp_Detail.Controls.Add(Me.Label39)
        Me.Pan_Jp_Detail.Location = New System.Drawing.Point(5, 252)
        Me.Pan_Jp_Detail.Name = "Pan_Jp_Detail"
        Me.Pan_Jp_Detail.Size = New System.Drawing.Size(975, 363)
        Me.Pan_Jp_Detail.TabIndex = 291
        '
        'Btn_DD_Ildce
        '
        Me.Btn_DD_Ildce.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ildce.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ildce.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ildce.Location = New System.Drawing.Point(604, 170)
        Me.Btn_DD_Ildce.Name = "Btn_DD_Ildce"
        Me.Btn_DD_Ildce.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Ildce.TabIndex = 38
        Me.Btn_DD_Ildce.Text = "?"
        Me.Btn_DD_Ildce.UseVisualStyleBackColor = False
        '
        'Btn_DD_Ildom
        '
        Me.Btn_DD_Ildom.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ildom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ildom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ildom.Location = New System.Drawing.Point(604, 150)
        Me.Btn_DD_Ildom.Name = "Btn_DD_Ildom"
        Me.Btn_DD_Ildom.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Ildom.TabIndex = 36
        Me.Btn_DD_Ildom.Text = "?"
        Me.Btn_DD_Ildom.UseVisualStyleBackColor = False
        '
        'Btn_DD_Prj
        '
        Me.Btn_DD_Prj.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Prj.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Prj.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Prj.Location = New System.Drawing.Point(516, 276)
        Me.Btn_DD_Prj.Name = "Btn_DD_Prj"
        Me.Btn_DD_Prj.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Prj.TabIndex = 40
        Me.Btn_DD_Prj.Text = "?"
        Me.Btn_DD_Prj.UseVisualStyleBackColor = False
        '
        'Btn_DD_Mv
        '
        Me.Btn_DD_Mv.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Mv.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Mv.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Mv.Location = New System.Drawing.Point(886, 33)
        Me.Btn_DD_Mv.Name = "Btn_DD_Mv"
        Me.Btn_DD_Mv.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Mv.TabIndex = 42
        Me.Btn_DD_Mv.Text = "?"
        Me.Btn_DD_Mv.UseVisualStyleBackColor = False
        '
        'Btn_DD_Rsk
        '
        Me.Btn_DD_Rsk.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Rsk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Rsk.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Rsk.Location = New System.Drawing.Point(604, 93)
        Me.Btn_DD_Rsk.Name = "Btn_DD_Rsk"
        Me.Btn_DD_Rsk.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Rsk.TabIndex = 34
        Me.Btn_DD_Rsk.Text = "?"
        Me.Btn_DD_Rsk.UseVisualStyleBackColor = False
        '
        'Btn_DD_Sc
        '
        Me.Btn_DD_Sc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Sc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Sc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Sc.Location = New System.Drawing.Point(604, 73)
        Me.Btn_DD_Sc.Name = "Btn_DD_Sc"
        Me.Btn_DD_Sc.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Sc.TabIndex = 32
        Me.Btn_DD_Sc.Text = "?"
        Me.Btn_DD_Sc.UseVisualStyleBackColor = False
        '
        'Btn_DD_Bc
        '
        Me.Btn_DD_Bc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Bc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Bc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Bc.Location = New System.Drawing.Point(604, 54)
        Me.Btn_DD_Bc.Name = "Btn_DD_Bc"
        Me.Btn_DD_Bc.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Bc.TabIndex = 30
        Me.Btn_DD_Bc.Text = "?"
        Me.Btn_DD_Bc.UseVisualStyleBackColor = False
        '
        'Btn_DD_Lats
        '
        Me.Btn_DD_Lats.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Lats.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Lats.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Lats.Location = New System.Drawing.Point(238, 163)
        Me.Btn_DD_Lats.Name = "Btn_DD_Lats"
        Me.Btn_DD_Lats.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Lats.TabIndex = 26
        Me.Btn_DD_Lats.Text = "?"
        Me.Btn_DD_Lats.UseVisualStyleBackColor = False
        '
        'Pan_Jp_Dc
        '
        Me.Pan_Jp_Dc.Controls.Add(Me.Btn_DD_Dc)
        Me.Pan_Jp_Dc.Controls.Add(Me.ListBox11)
        Me.Pan_Jp_Dc.Controls.Add(Me.ListBox12)
        Me.Pan_Jp_Dc.Controls.Add(Me.Label18)
        Me.Pan_Jp_Dc.Controls.Add(Me.lbltoj_descost)
        Me.Pan_Jp_Dc.Location = New System.Drawing.Point(430, 33)
        Me.Pan_Jp_Dc.Name = "Pan_Jp_Dc"
        Me.Pan_Jp_Dc.Size = New System.Drawing.Size(205, 18)
        Me.Pan_Jp_Dc.TabIndex = 257
        Me.Pan_Jp_Dc.Visible = False
        '
        'Btn_DD_Dc
        '
        Me.Btn_DD_Dc.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Dc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Dc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Dc.Location = New System.Drawing.Point(174, 0)
        Me.Btn_DD_Dc.Name = "Btn_DD_Dc"
        Me.Btn_DD_Dc.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Dc.TabIndex = 28
        Me.Btn_DD_Dc.Text = "?"
        Me.Btn_DD_Dc.UseVisualStyleBackColor = False
        '
        'ListBox11
        '
        Me.ListBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox11.ForeColor = System.Drawing.Color.Black
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(908, 597)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(72, 17)
        Me.ListBox11.TabIndex = 6
        Me.ListBox11.Visible = False
        '
        'ListBox12
        '
        Me.ListBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox12.ForeColor = System.Drawing.Color.Black
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(865, 597)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(40, 17)
        Me.ListBox12.TabIndex = 4
        Me.ListBox12.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 13)
        Me.Label18.TabIndex = 198
        Me.Label18.Text = "Design cost:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_descost
        '
        Me.lbltoj_descost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_descost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_descost.Location = New System.Drawing.Point(87, 0)
        Me.lbltoj_descost.Name = "lbltoj_descost"
        Me.lbltoj_descost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_descost.TabIndex = 199
        Me.lbltoj_descost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_descost.UseMnemonic = False
        '
        'Pan_Completion_Ratio
        '
        Me.Pan_Completion_Ratio.Controls.Add(Me.ListBox9)
        Me.Pan_Completion_Ratio.Controls.Add(Me.lbltoj_compratio)
        Me.Pan_Completion_Ratio.Controls.Add(Me.ListBox10)
        Me.Pan_Completion_Ratio.Controls.Add(Me.Label82)
        Me.Pan_Completion_Ratio.Location = New System.Drawing.Point(699, 233)
        Me.Pan_Completion_Ratio.Name = "Pan_Completion_Ratio"
        Me.Pan_Completion_Ratio.Size = New System.Drawing.Size(207, 15)
        Me.Pan_Completion_Ratio.TabIndex = 256
        Me.Pan_Completion_Ratio.Visible = False
        '
        'ListBox9
        '
        Me.ListBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox9.ForeColor = System.Drawing.Color.Black
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(908, 597)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(72, 17)
        Me.ListBox9.TabIndex = 6
        Me.ListBox9.Visible = False
        '
        'lbltoj_compratio
        '
        Me.lbltoj_compratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_compratio.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_compratio.Location = New System.Drawing.Point(141, -2)
        Me.lbltoj_compratio.Name = "lbltoj_compratio"
        Me.lbltoj_compratio.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_compratio.TabIndex = 255
        Me.lbltoj_compratio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_compratio.UseMnemonic = False
        '
        'ListBox10
        '
        Me.ListBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox10.ForeColor = System.Drawing.Color.Black
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(865, 597)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(40, 17)
        Me.ListBox10.TabIndex = 4
        Me.ListBox10.Visible = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(3, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(107, 13)
        Me.Label82.TabIndex = 254
        Me.Label82.Text = "Completion ratio:"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_cumul_percentage_profit
        '
        Me.lbl_cumul_percentage_profit.AutoSize = True
        Me.lbl_cumul_percentage_profit.ForeColor = System.Drawing.Color.Black
        Me.lbl_cumul_percentage_profit.Location = New System.Drawing.Point(883, 214)
        Me.lbl_cumul_percentage_profit.Name = "lbl_cumul_percentage_profit"
        Me.lbl_cumul_percentage_profit.Size = New System.Drawing.Size(88, 13)
        Me.lbl_cumul_percentage_profit.TabIndex = 253
        Me.lbl_cumul_percentage_profit.Text = "(???.? % cost)"
        Me.lbl_cumul_percentage_profit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_cumulprofit
        '
        Me.lbltoj_cumulprofit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_cumulprofit.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_cumulprofit.Location = New System.Drawing.Point(801, 214)
        Me.lbltoj_cumulprofit.Name = "lbltoj_cumulprofit"
        Me.lbltoj_cumulprofit.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_cumulprofit.TabIndex = 252
        Me.lbltoj_cumulprofit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_cumulprofit.UseMnemonic = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(687, 214)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(111, 13)
        Me.Label83.TabIndex = 251
        Me.Label83.Text = "Cumulative profit:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_completion_schedule
        '
        Me.lbl_completion_schedule.AutoSize = True
        Me.lbl_completion_schedule.ForeColor = System.Drawing.Color.Green
        Me.lbl_completion_schedule.Location = New System.Drawing.Point(804, 197)
        Me.lbl_completion_schedule.Name = "lbl_completion_schedule"
        Me.lbl_completion_schedule.Size = New System.Drawing.Size(122, 13)
        Me.lbl_completion_schedule.TabIndex = 250
        Me.lbl_completion_schedule.Text = "(Ahead of schedule)"
        Me.lbl_completion_schedule.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_completion_schedule.UseMnemonic = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(679, 197)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(119, 13)
        Me.Label48.TabIndex = 249
        Me.Label48.Text = "Progress comment:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(887, 178)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 13)
        Me.Label42.TabIndex = 248
        Me.Label42.Text = "%"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_actpercomp
        '
        Me.lbltoj_actpercomp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_actpercomp.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_actpercomp.Location = New System.Drawing.Point(841, 178)
        Me.lbltoj_actpercomp.Name = "lbltoj_actpercomp"
        Me.lbltoj_actpercomp.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_actpercomp.TabIndex = 247
        Me.lbltoj_actpercomp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_actpercomp.UseMnemonic = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(642, 178)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(156, 13)
        Me.Label81.TabIndex = 246
        Me.Label81.Text = "Amount of job completed:"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_per_percentage_profit
        '
        Me.lbl_per_percentage_profit.AutoSize = True
        Me.lbl_per_percentage_profit.ForeColor = System.Drawing.Color.Black
        Me.lbl_per_percentage_profit.Location = New System.Drawing.Point(884, 110)
        Me.lbl_per_percentage_profit.Name = "lbl_per_percentage_profit"
        Me.lbl_per_percentage_profit.Size = New System.Drawing.Size(88, 13)
        Me.lbl_per_percentage_profit.TabIndex = 245
        Me.lbl_per_percentage_profit.Text = "(???.? % cost)"
        Me.lbl_per_percentage_profit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_totprofit
        '
        Me.lbltoj_totprofit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_totprofit.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_totprofit.Location = New System.Drawing.Point(801, 109)
        Me.lbltoj_totprofit.Name = "lbltoj_totprofit"
        Me.lbltoj_totprofit.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_totprofit.TabIndex = 244
        Me.lbltoj_totprofit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_totprofit.UseMnemonic = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(721, 109)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(74, 13)
        Me.Label80.TabIndex = 243
        Me.Label80.Text = "Total profit:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_totcost
        '
        Me.lbltoj_totcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_totcost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_totcost.Location = New System.Drawing.Point(801, 90)
        Me.lbltoj_totcost.Name = "lbltoj_totcost"
        Me.lbltoj_totcost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_totcost.TabIndex = 242
        Me.lbltoj_totcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_totcost.UseMnemonic = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(728, 90)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(67, 13)
        Me.Label79.TabIndex = 241
        Me.Label79.Text = "Total cost:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_totval
        '
        Me.lbltoj_totval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_totval.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_totval.Location = New System.Drawing.Point(801, 71)
        Me.lbltoj_totval.Name = "lbltoj_totval"
        Me.lbltoj_totval.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_totval.TabIndex = 240
        Me.lbltoj_totval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_totval.UseMnemonic = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(720, 71)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(75, 13)
        Me.Label78.TabIndex = 239
        Me.Label78.Text = "Total value:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_bonusearlycomplete
        '
        Me.lbltoj_bonusearlycomplete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_bonusearlycomplete.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_bonusearlycomplete.Location = New System.Drawing.Point(801, 52)
        Me.lbltoj_bonusearlycomplete.Name = "lbltoj_bonusearlycomplete"
        Me.lbltoj_bonusearlycomplete.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_bonusearlycomplete.TabIndex = 238
        Me.lbltoj_bonusearlycomplete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_bonusearlycomplete.UseMnemonic = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(650, 52)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(145, 13)
        Me.Label77.TabIndex = 237
        Me.Label77.Text = "Early completion bonus:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_meaval
        '
        Me.lbltoj_meaval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_meaval.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_meaval.Location = New System.Drawing.Point(801, 33)
        Me.lbltoj_meaval.Name = "lbltoj_meaval"
        Me.lbltoj_meaval.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_meaval.TabIndex = 236
        Me.lbltoj_meaval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_meaval.UseMnemonic = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(693, 33)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(102, 13)
        Me.Label75.TabIndex = 235
        Me.Label75.Text = "Measured value:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_prjman_resignation
        '
        Me.lbl_prjman_resignation.AutoSize = True
        Me.lbl_prjman_resignation.ForeColor = System.Drawing.Color.Red
        Me.lbl_prjman_resignation.Location = New System.Drawing.Point(546, 335)
        Me.lbl_prjman_resignation.Name = "lbl_prjman_resignation"
        Me.lbl_prjman_resignation.Size = New System.Drawing.Size(210, 13)
        Me.lbl_prjman_resignation.TabIndex = 234
        Me.lbl_prjman_resignation.Text = "Project manager resignation details"
        Me.lbl_prjman_resignation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_prjman_resignation.UseMnemonic = False
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(652, 150)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(322, 20)
        Me.Label66.TabIndex = 233
        Me.Label66.Text = "PROGRESS TO DATE"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltoj_prjmanpc
        '
        Me.lbltoj_prjmanpc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_prjmanpc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_prjmanpc.Location = New System.Drawing.Point(660, 314)
        Me.lbltoj_prjmanpc.Name = "lbltoj_prjmanpc"
        Me.lbltoj_prjmanpc.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_prjmanpc.TabIndex = 232
        Me.lbltoj_prjmanpc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_prjmanpc.UseMnemonic = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(553, 314)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(101, 13)
        Me.Label76.TabIndex = 231
        Me.Label76.Text = "Previous payoff:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_prjmanreloc
        '
        Me.lbltoj_prjmanreloc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_prjmanreloc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_prjmanreloc.Location = New System.Drawing.Point(660, 295)
        Me.lbltoj_prjmanreloc.Name = "lbltoj_prjmanreloc"
        Me.lbltoj_prjmanreloc.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_prjmanreloc.TabIndex = 230
        Me.lbltoj_prjmanreloc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_prjmanreloc.UseMnemonic = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(561, 295)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(93, 13)
        Me.Label74.TabIndex = 229
        Me.Label74.Text = "Relocation fee:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_prjmanrc
        '
        Me.lbltoj_prjmanrc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_prjmanrc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_prjmanrc.Location = New System.Drawing.Point(660, 276)
        Me.lbltoj_prjmanrc.Name = "lbltoj_prjmanrc"
        Me.lbltoj_prjmanrc.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_prjmanrc.TabIndex = 228
        Me.lbltoj_prjmanrc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_prjmanrc.UseMnemonic = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(546, 276)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(108, 13)
        Me.Label72.TabIndex = 227
        Me.Label72.Text = "Recruitment cost:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_prjmanbonus
        '
        Me.lbltoj_prjmanbonus.AutoSize = True
        Me.lbltoj_prjmanbonus.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_prjmanbonus.Location = New System.Drawing.Point(447, 333)
        Me.lbltoj_prjmanbonus.Name = "lbltoj_prjmanbonus"
        Me.lbltoj_prjmanbonus.Size = New System.Drawing.Size(47, 13)
        Me.lbltoj_prjmanbonus.TabIndex = 226
        Me.lbltoj_prjmanbonus.Text = "(xx %)"
        Me.lbltoj_prjmanbonus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_prjmanbonuscost
        '
        Me.lbltoj_prjmanbonuscost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_prjmanbonuscost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_prjmanbonuscost.Location = New System.Drawing.Point(391, 333)
        Me.lbltoj_prjmanbonuscost.Name = "lbltoj_prjmanbonuscost"
        Me.lbltoj_prjmanbonuscost.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_prjmanbonuscost.TabIndex = 225
        Me.lbltoj_prjmanbonuscost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_prjmanbonuscost.UseMnemonic = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(336, 333)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 13)
        Me.Label71.TabIndex = 224
        Me.Label71.Text = "Bonus:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_prjmansal
        '
        Me.lbltoj_prjmansal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_prjmansal.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_prjmansal.Location = New System.Drawing.Point(391, 314)
        Me.lbltoj_prjmansal.Name = "lbltoj_prjmansal"
        Me.lbltoj_prjmansal.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_prjmansal.TabIndex = 223
        Me.lbltoj_prjmansal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_prjmansal.UseMnemonic = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(336, 314)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 13)
        Me.Label70.TabIndex = 222
        Me.Label70.Text = "Salary:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_prjoverallgrading
        '
        Me.lbl_prjoverallgrading.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_prjoverallgrading.ForeColor = System.Drawing.Color.Black
        Me.lbl_prjoverallgrading.Location = New System.Drawing.Point(391, 295)
        Me.lbl_prjoverallgrading.Name = "lbl_prjoverallgrading"
        Me.lbl_prjoverallgrading.Size = New System.Drawing.Size(78, 15)
        Me.lbl_prjoverallgrading.TabIndex = 221
        Me.lbl_prjoverallgrading.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_prjoverallgrading.UseMnemonic = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(255, 295)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 13)
        Me.Label69.TabIndex = 220
        Me.Label69.Text = "Overall performance:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_prdname
        '
        Me.lbltoj_prdname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_prdname.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_prdname.Location = New System.Drawing.Point(391, 276)
        Me.lbltoj_prdname.Name = "lbltoj_prdname"
        Me.lbltoj_prdname.Size = New System.Drawing.Size(120, 15)
        Me.lbltoj_prdname.TabIndex = 219
        Me.lbltoj_prdname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltoj_prdname.UseMnemonic = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(322, 276)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(64, 13)
        Me.Label68.TabIndex = 218
        Me.Label68.Text = "Allocated:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(383, 257)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(128, 13)
        Me.Label61.TabIndex = 217
        Me.Label61.Text = "PROJECT MANAGER"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_addlabsubpremium
        '
        Me.lbltoj_addlabsubpremium.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_addlabsubpremium.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_addlabsubpremium.Location = New System.Drawing.Point(517, 226)
        Me.lbltoj_addlabsubpremium.Name = "lbltoj_addlabsubpremium"
        Me.lbltoj_addlabsubpremium.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_addlabsubpremium.TabIndex = 216
        Me.lbltoj_addlabsubpremium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_addlabsubpremium.UseMnemonic = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(392, 226)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(119, 13)
        Me.Label67.TabIndex = 215
        Me.Label67.Text = "Subcontractor cost:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_addlabownlabpayoff
        '
        Me.lbltoj_addlabownlabpayoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_addlabownlabpayoff.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_addlabownlabpayoff.Location = New System.Drawing.Point(517, 207)
        Me.lbltoj_addlabownlabpayoff.Name = "lbltoj_addlabownlabpayoff"
        Me.lbltoj_addlabownlabpayoff.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_addlabownlabpayoff.TabIndex = 214
        Me.lbltoj_addlabownlabpayoff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_addlabownlabpayoff.UseMnemonic = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(375, 207)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(136, 13)
        Me.Label65.TabIndex = 213
        Me.Label65.Text = "Labour payoffs (Own):"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_addlabtrainingcost
        '
        Me.lbltoj_addlabtrainingcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_addlabtrainingcost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_addlabtrainingcost.Location = New System.Drawing.Point(517, 188)
        Me.lbltoj_addlabtrainingcost.Name = "lbltoj_addlabtrainingcost"
        Me.lbltoj_addlabtrainingcost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_addlabtrainingcost.TabIndex = 212
        Me.lbltoj_addlabtrainingcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_addlabtrainingcost.UseMnemonic = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(340, 188)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(171, 13)
        Me.Label64.TabIndex = 211
        Me.Label64.Text = "Training new recruits (Own):"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_addlabcostec
        '
        Me.lbltoj_addlabcostec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_addlabcostec.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_addlabcostec.Location = New System.Drawing.Point(517, 169)
        Me.lbltoj_addlabcostec.Name = "lbltoj_addlabcostec"
        Me.lbltoj_addlabcostec.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_addlabcostec.TabIndex = 210
        Me.lbltoj_addlabcostec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_addlabcostec.UseMnemonic = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(270, 169)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(241, 13)
        Me.Label63.TabIndex = 209
        Me.Label63.Text = "Ineffective labour due to job completion:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_addlabcostom
        '
        Me.lbltoj_addlabcostom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_addlabcostom.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_addlabcostom.Location = New System.Drawing.Point(517, 150)
        Me.lbltoj_addlabcostom.Name = "lbltoj_addlabcostom"
        Me.lbltoj_addlabcostom.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_addlabcostom.TabIndex = 208
        Me.lbltoj_addlabcostom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_addlabcostom.UseMnemonic = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(279, 150)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(232, 13)
        Me.Label62.TabIndex = 207
        Me.Label62.Text = "Ineffective labour due to overmanning:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(324, 135)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(187, 13)
        Me.Label54.TabIndex = 206
        Me.Label54.Text = "ADDITIONAL LABOUR COSTS"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_penalty
        '
        Me.lbltoj_penalty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_penalty.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_penalty.Location = New System.Drawing.Point(517, 111)
        Me.lbltoj_penalty.Name = "lbltoj_penalty"
        Me.lbltoj_penalty.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_penalty.TabIndex = 205
        Me.lbltoj_penalty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_penalty.UseMnemonic = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(363, 112)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(148, 13)
        Me.Label31.TabIndex = 204
        Me.Label31.Text = "Late completion penalty:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_adjriskcost
        '
        Me.lbltoj_adjriskcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_adjriskcost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_adjriskcost.Location = New System.Drawing.Point(517, 92)
        Me.lbltoj_adjriskcost.Name = "lbltoj_adjriskcost"
        Me.lbltoj_adjriskcost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_adjriskcost.TabIndex = 203
        Me.lbltoj_adjriskcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_adjriskcost.UseMnemonic = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(448, 92)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 13)
        Me.Label32.TabIndex = 202
        Me.Label32.Text = "Risk cost:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_actsitecost
        '
        Me.lbltoj_actsitecost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_actsitecost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_actsitecost.Location = New System.Drawing.Point(517, 73)
        Me.lbltoj_actsitecost.Name = "lbltoj_actsitecost"
        Me.lbltoj_actsitecost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_actsitecost.TabIndex = 201
        Me.lbltoj_actsitecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_actsitecost.UseMnemonic = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(450, 73)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(61, 13)
        Me.Label57.TabIndex = 200
        Me.Label57.Text = "Site cost:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(404, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(107, 13)
        Me.Label56.TabIndex = 196
        Me.Label56.Text = "BUILD RELATED"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_actbldcost
        '
        Me.lbltoj_actbldcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_actbldcost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_actbldcost.Location = New System.Drawing.Point(517, 54)
        Me.lbltoj_actbldcost.Name = "lbltoj_actbldcost"
        Me.lbltoj_actbldcost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_actbldcost.TabIndex = 195
        Me.lbltoj_actbldcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_actbldcost.UseMnemonic = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(444, 54)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(67, 13)
        Me.Label55.TabIndex = 194
        Me.Label55.Text = "Build cost:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(652, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(322, 20)
        Me.Label53.TabIndex = 193
        Me.Label53.Text = "VALUE AND PROFIT ANALYSIS"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(270, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(380, 20)
        Me.Label50.TabIndex = 192
        Me.Label50.Text = "COST ANALYSIS"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltoj_efflab
        '
        Me.lbltoj_efflab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_efflab.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_efflab.Location = New System.Drawing.Point(193, 241)
        Me.lbltoj_efflab.Name = "lbltoj_efflab"
        Me.lbltoj_efflab.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_efflab.TabIndex = 191
        Me.lbltoj_efflab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_efflab.UseMnemonic = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(44, 241)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(143, 13)
        Me.Label52.TabIndex = 190
        Me.Label52.Text = "Effective labour on site:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_inefflabovermanning
        '
        Me.lbltoj_inefflabovermanning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_inefflabovermanning.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_inefflabovermanning.Location = New System.Drawing.Point(193, 222)
        Me.lbltoj_inefflabovermanning.Name = "lbltoj_inefflabovermanning"
        Me.lbltoj_inefflabovermanning.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_inefflabovermanning.TabIndex = 188
        Me.lbltoj_inefflabovermanning.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_inefflabovermanning.UseMnemonic = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(2, 222)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(185, 13)
        Me.Label51.TabIndex = 187
        Me.Label51.Text = "(less) overmanning above EFL:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_effective_pre_overmanning
        '
        Me.Lbl_effective_pre_overmanning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lbl_effective_pre_overmanning.ForeColor = System.Drawing.Color.Black
        Me.Lbl_effective_pre_overmanning.Location = New System.Drawing.Point(193, 203)
        Me.Lbl_effective_pre_overmanning.Name = "Lbl_effective_pre_overmanning"
        Me.Lbl_effective_pre_overmanning.Size = New System.Drawing.Size(40, 15)
        Me.Lbl_effective_pre_overmanning.TabIndex = 186
        Me.Lbl_effective_pre_overmanning.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_effective_pre_overmanning.UseMnemonic = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(23, 203)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(164, 13)
        Me.Label49.TabIndex = 185
        Me.Label49.Text = "Effective level after delays:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_inefflabdelay
        '
        Me.lbltoj_inefflabdelay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_inefflabdelay.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_inefflabdelay.Location = New System.Drawing.Point(193, 184)
        Me.lbltoj_inefflabdelay.Name = "lbltoj_inefflabdelay"
        Me.lbltoj_inefflabdelay.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_inefflabdelay.TabIndex = 183
        Me.lbltoj_inefflabdelay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_inefflabdelay.UseMnemonic = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(20, 184)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(167, 13)
        Me.Label47.TabIndex = 182
        Me.Label47.Text = "(less) labour lost by delays:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_totlaballoc
        '
        Me.lbltoj_totlaballoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_totlaballoc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_totlaballoc.Location = New System.Drawing.Point(193, 165)
        Me.lbltoj_totlaballoc.Name = "lbltoj_totlaballoc"
        Me.lbltoj_totlaballoc.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_totlaballoc.TabIndex = 181
        Me.lbltoj_totlaballoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_totlaballoc.UseMnemonic = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(52, 165)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(135, 13)
        Me.Label45.TabIndex = 180
        Me.Label45.Text = "Total labour allocated:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_sublaballoc
        '
        Me.lbltoj_sublaballoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_sublaballoc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_sublaballoc.Location = New System.Drawing.Point(193, 146)
        Me.lbltoj_sublaballoc.Name = "lbltoj_sublaballoc"
        Me.lbltoj_sublaballoc.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_sublaballoc.TabIndex = 179
        Me.lbltoj_sublaballoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_sublaballoc.UseMnemonic = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(153, 146)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 13)
        Me.Label46.TabIndex = 178
        Me.Label46.Text = "Sub:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_ownlaballoc
        '
        Me.lbltoj_ownlaballoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_ownlaballoc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_ownlaballoc.Location = New System.Drawing.Point(193, 127)
        Me.lbltoj_ownlaballoc.Name = "lbltoj_ownlaballoc"
        Me.lbltoj_ownlaballoc.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_ownlaballoc.TabIndex = 177
        Me.lbltoj_ownlaballoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_ownlaballoc.UseMnemonic = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(150, 127)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(37, 13)
        Me.Label44.TabIndex = 176
        Me.Label44.Text = "Own:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(52, 111)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(135, 13)
        Me.Label38.TabIndex = 175
        Me.Label38.Text = "LABOUR ALLOCATED"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_effective_labour_limit
        '
        Me.lbl_effective_labour_limit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_effective_labour_limit.ForeColor = System.Drawing.Color.Black
        Me.lbl_effective_labour_limit.Location = New System.Drawing.Point(194, 74)
        Me.lbl_effective_labour_limit.Name = "lbl_effective_labour_limit"
        Me.lbl_effective_labour_limit.Size = New System.Drawing.Size(40, 15)
        Me.lbl_effective_labour_limit.TabIndex = 174
        Me.lbl_effective_labour_limit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_effective_labour_limit.UseMnemonic = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(26, 74)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(162, 13)
        Me.Label41.TabIndex = 173
        Me.Label41.Text = "Effective labour limit (EFL):"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_overmanning_permitted
        '
        Me.lbl_overmanning_permitted.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_overmanning_permitted.ForeColor = System.Drawing.Color.Black
        Me.lbl_overmanning_permitted.Location = New System.Drawing.Point(194, 55)
        Me.lbl_overmanning_permitted.Name = "lbl_overmanning_permitted"
        Me.lbl_overmanning_permitted.Size = New System.Drawing.Size(40, 15)
        Me.lbl_overmanning_permitted.TabIndex = 172
        Me.lbl_overmanning_permitted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_overmanning_permitted.UseMnemonic = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(39, 55)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(148, 13)
        Me.Label40.TabIndex = 171
        Me.Label40.Text = "Overmanning permitted:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(0, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(269, 20)
        Me.Label35.TabIndex = 134
        Me.Label35.Text = "LABOUR ANALYSIS"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(240, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 170
        Me.Label37.Text = "%"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(52, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(136, 13)
        Me.Label36.TabIndex = 167
        Me.Label36.Text = "PLANNED SCHEDULE"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_planned_labour
        '
        Me.lbl_planned_labour.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_planned_labour.ForeColor = System.Drawing.Color.Black
        Me.lbl_planned_labour.Location = New System.Drawing.Point(194, 36)
        Me.lbl_planned_labour.Name = "lbl_planned_labour"
        Me.lbl_planned_labour.Size = New System.Drawing.Size(40, 15)
        Me.lbl_planned_labour.TabIndex = 169
        Me.lbl_planned_labour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_planned_labour.UseMnemonic = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(85, 36)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(103, 13)
        Me.Label39.TabIndex = 168
        Me.Label39.Text = "Required labour:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'JpKiPanel
        '
        Me.JpKiPanel.Controls.Add(Me.KiTwoLabel)
        Me.JpKiPanel.Controls.Add(Me.lbl_ki_2_bullet)
        Me.JpKiPanel.Controls.Add(Me.lbl_ki_1_bullet)
        Me.JpKiPanel.Controls.Add(Me.KiOneLabel)
        Me.JpKiPanel.Location = New System.Drawing.Point(5, 210)
        Me.JpKiPanel.Name = "JpKiPanel"
        Me.JpKiPanel.Size = New System.Drawing.Size(975, 39)
        Me.JpKiPanel.TabIndex = 290
        '
        'KiTwoLabel
        '
        Me.KiTwoLabel.AutoSize = True
        Me.KiTwoLabel.ForeColor = System.Drawing.Color.Black
        Me.KiTwoLabel.Location = New System.Drawing.Point(21, 18)
        Me.KiTwoLabel.Name = "KiTwoLabel"
        Me.KiTwoLabel.Size = New System.Drawing.Size(743, 13)
        Me.KiTwoLabel.TabIndex = 73
        Me.KiTwoLabel.Text = "For a XX job, the effective labour on site (after delays) cannot be more than XX " & _
            "% above the planned labour level for the period"
        Me.KiTwoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.KiTwoLabel.UseMnemonic = False
        '
        'lbl_ki_2_bullet
        '
        Me.lbl_ki_2_bullet.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.lbl_ki_2_bullet.ForeColor = System.Drawing.Color.Black
        Me.lbl_ki_2_bullet.Location = New System.Drawing.Point(2, 18)
        Me.lbl_ki_2_bullet.Name = "lbl_ki_2_bullet"
        Me.lbl_ki_2_bullet.Size = New System.Drawing.Size(12, 15)
        Me.lbl_ki_2_bullet.TabIndex = 71
        Me.lbl_ki_2_bullet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ki_1_bullet
        '
        Me.lbl_ki_1_bullet.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.lbl_ki_1_bullet.ForeColor = System.Drawing.Color.Black
        Me.lbl_ki_1_bullet.Location = New System.Drawing.Point(2, 0)
        Me.lbl_ki_1_bullet.Name = "lbl_ki_1_bullet"
        Me.lbl_ki_1_bullet.Size = New System.Drawing.Size(12, 15)
        Me.lbl_ki_1_bullet.TabIndex = 70
        Me.lbl_ki_1_bullet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KiOneLabel
        '
        Me.KiOneLabel.AutoSize = True
        Me.KiOneLabel.ForeColor = System.Drawing.Color.Black
        Me.KiOneLabel.Location = New System.Drawing.Point(20, 2)
        Me.KiOneLabel.Name = "KiOneLabel"
        Me.KiOneLabel.Size = New System.Drawing.Size(322, 13)
        Me.KiOneLabel.TabIndex = 69
        Me.KiOneLabel.Text = "Total planned labour needed to complete the job is XX."
        Me.KiOneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.KiOneLabel.UseMnemonic = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(152, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(574, 15)
        Me.Label33.TabIndex = 289
        Me.Label33.Text = "Actual progress"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(6, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(720, 15)
        Me.Label43.TabIndex = 288
        Me.Label43.Text = "Job progression"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Results_Jp
        '
        Me.Dgv_Results_Jp.AllowUserToAddRows = False
        Me.Dgv_Results_Jp.AllowUserToDeleteRows = False
        Me.Dgv_Results_Jp.AllowUserToResizeColumns = False
        Me.Dgv_Results_Jp.AllowUserToResizeRows = False
        Me.Dgv_Results_Jp.AutoGenerateColumns = False
        Me.Dgv_Results_Jp.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Jp.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_Jp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Results_Jp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_Jp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ad_jobper, Me.ad_planlabman, Me.ad_planpercomp, Me.ad_compper, Me.ad_compperdisp, Me.ad_status, Me.ad_totlaballoc, Me.ad_inefflabdelay, Me.ad_inefflabovermanning, Me.ad_efflab, Me.ad_actpercomp, Me.ad_compstatus, Me.ad_totprofit, Me.ad_profitpercost, Me.ad_cumultotprofit, Me.ad_cumulprofitpercost})
        Me.Dgv_Results_Jp.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_Jp.DefaultCellStyle = DataGridViewCellStyle20
        Me.Dgv_Results_Jp.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Jp.Location = New System.Drawing.Point(6, 33)
        Me.Dgv_Results_Jp.MultiSelect = False
        Me.Dgv_Results_Jp.Name = "Dgv_Results_Jp"
        Me.Dgv_Results_Jp.ReadOnly = True
        Me.Dgv_Results_Jp.RowHeadersVisible = False
        Me.Dgv_Results_Jp.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_Jp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_Jp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_Jp.Size = New System.Drawing.Size(974, 171)
        Me.Dgv_Results_Jp.TabIndex = 24
        '
        'ad_jobper
        '
        Me.ad_jobper.DataPropertyName = "ad_jobper"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jobper.DefaultCellStyle = DataGridViewCellStyle21
        Me.ad_jobper.HeaderText = "Job per"
        Me.ad_jobper.Name = "ad_jobper"
        Me.ad_jobper.ReadOnly = True
        Me.ad_jobper.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobper.Width = 30
        '
        'ad_planlabman
        '
        Me.ad_planlabman.DataPropertyName = "ad_planlabman"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_planlabman.DefaultCellStyle = DataGridViewCellStyle2
        Me.ad_planlabman.HeaderText = "Plan labour"
        Me.ad_planlabman.Name = "ad_planlabman"
        Me.ad_planlabman.ReadOnly = True
        Me.ad_planlabman.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_planlabman.Width = 50
        '
        'ad_planpercomp
        '
        Me.ad_planpercomp.DataPropertyName = "ad_planpercomp"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_planpercomp.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_planpercomp.HeaderText = "Cumul % complete"
        Me.ad_planpercomp.Name = "ad_planpercomp"
        Me.ad_planpercomp.ReadOnly = True
        Me.ad_planpercomp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_planpercomp.Width = 65
        '
        'ad_compper
        '
        Me.ad_compper.DataPropertyName = "ad_compper"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_compper.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_compper.HeaderText = "Competition period"
        Me.ad_compper.Name = "ad_compper"
        Me.ad_compper.ReadOnly = True
        Me.ad_compper.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_compper.Visible = False
        '
        'ad_compperdisp
        '
        Me.ad_compperdisp.DataPropertyName = "ad_compperdisp"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_compperdisp.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_compperdisp.HeaderText = "Per"
        Me.ad_compperdisp.Name = "ad_compperdisp"
        Me.ad_compperdisp.ReadOnly = True
        Me.ad_compperdisp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_compperdisp.Width = 35
        '
        'ad_status
        '
        Me.ad_status.DataPropertyName = "ad_status"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_status.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_status.HeaderText = "Status"
        Me.ad_status.Name = "ad_status"
        Me.ad_status.ReadOnly = True
        Me.ad_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_status.Width = 60
        '
        'ad_totlaballoc
        '
        Me.ad_totlaballoc.DataPropertyName = "ad_totlaballoc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_totlaballoc.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_totlaballoc.HeaderText = "Actual labour"
        Me.ad_totlaballoc.Name = "ad_totlaballoc"
        Me.ad_totlaballoc.ReadOnly = True
        Me.ad_totlaballoc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_totlaballoc.Width = 60
        '
        'ad_inefflabdelay
        '
        Me.ad_inefflabdelay.DataPropertyName = "ad_inefflabdelay"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_inefflabdelay.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_inefflabdelay.HeaderText = "Ineffect due to delays"
        Me.ad_inefflabdelay.Name = "ad_inefflabdelay"
        Me.ad_inefflabdelay.ReadOnly = True
        Me.ad_inefflabdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_inefflabdelay.Width = 60
        '
        'ad_inefflabovermanning
        '
        Me.ad_inefflabovermanning.DataPropertyName = "ad_inefflabovermanning"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_inefflabovermanning.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_inefflabovermanning.HeaderText = "Ineffect due to overman"
        Me.ad_inefflabovermanning.Name = "ad_inefflabovermanning"
        Me.ad_inefflabovermanning.ReadOnly = True
        Me.ad_inefflabovermanning.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_inefflabovermanning.Width = 60
        '
        'ad_efflab
        '
        Me.ad_efflab.DataPropertyName = "ad_efflab"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_efflab.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_efflab.HeaderText = "Effective labour"
        Me.ad_efflab.Name = "ad_efflab"
        Me.ad_efflab.ReadOnly = True
        Me.ad_efflab.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_efflab.Width = 60
        '
        'ad_actpercomp
        '
        Me.ad_actpercomp.DataPropertyName = "ad_actpercomp"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_actpercomp.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_actpercomp.HeaderText = "Actual % complete"
        Me.ad_actpercomp.Name = "ad_actpercomp"
        Me.ad_actpercomp.ReadOnly = True
        Me.ad_actpercomp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_actpercomp.Width = 70
        '
        'ad_compstatus
        '
        Me.ad_compstatus.DataPropertyName = "ad_compstatus"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_compstatus.DefaultCellStyle = DataGridViewCellStyle12
        Me.ad_compstatus.HeaderText = "Completion status"
        Me.ad_compstatus.Name = "ad_compstatus"
        Me.ad_compstatus.ReadOnly = True
        Me.ad_compstatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_compstatus.Width = 170
        '
        'ad_totprofit
        '
        Me.ad_totprofit.DataPropertyName = "ad_totprofit"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_totprofit.DefaultCellStyle = DataGridViewCellStyle13
        Me.ad_totprofit.HeaderText = "Profit"
        Me.ad_totprofit.Name = "ad_totprofit"
        Me.ad_totprofit.ReadOnly = True
        Me.ad_totprofit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_totprofit.Width = 60
        '
        'ad_profitpercost
        '
        Me.ad_profitpercost.DataPropertyName = "ad_profitpercost"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_profitpercost.DefaultCellStyle = DataGridViewCellStyle14
        Me.ad_profitpercost.HeaderText = "Profit % cost"
        Me.ad_profitpercost.Name = "ad_profitpercost"
        Me.ad_profitpercost.ReadOnly = True
        Me.ad_profitpercost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_profitpercost.Width = 60
        '
        'ad_cumultotprofit
        '
        Me.ad_cumultotprofit.DataPropertyName = "ad_cumultotprofit"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_cumultotprofit.DefaultCellStyle = DataGridViewCellStyle15
        Me.ad_cumultotprofit.HeaderText = "Cumul profit"
        Me.ad_cumultotprofit.Name = "ad_cumultotprofit"
        Me.ad_cumultotprofit.ReadOnly = True
        Me.ad_cumultotprofit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_cumultotprofit.Width = 70
        '
        'ad_cumulprofitpercost
        '
        Me.ad_cumulprofitpercost.DataPropertyName = "ad_cumulprofitpercost"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_cumulprofitpercost.DefaultCellStyle = DataGridViewCellStyle16
        Me.ad_cumulprofitpercost.HeaderText = "Cumul profit % of cost"
        Me.ad_cumulprofitpercost.Name = "ad_cumulprofitpercost"
        Me.ad_cumulprofitpercost.ReadOnly = True
        Me.ad_cumulprofitpercost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_cumulprofitpercost.Width = 60
        '
        'JsPanel
        '
        Me.JsPanel.Controls.Add(Me.JdPanel)
        Me.JsPanel.Controls.Add(Me.Pan_Js_Proc)
        Me.JsPanel.Location = New System.Drawing.Point(5, 56)
        Me.JsPanel.Name = "JsPanel"
        Me.JsPanel.Size = New System.Drawing.Size(985, 615)
        Me.JsPanel.TabIndex = 147
        '
        'JdPanel
        '
        Me.JdPanel.Controls.Add(Me.RrPanel)
        Me.JdPanel.Controls.Add(Me.ClPanel)
        Me.JdPanel.Controls.Add(Me.Btn_Client_Details)
        Me.JdPanel.Controls.Add(Me.BimLabel)
        Me.JdPanel.Controls.Add(Me.Label11)
        Me.JdPanel.Controls.Add(Me.lblcli_name)
        Me.JdPanel.Controls.Add(Me.Label10)
        Me.JdPanel.Controls.Add(Me.lbljoo_sectdesc)
        Me.JdPanel.Controls.Add(Me.Label9)
        Me.JdPanel.Controls.Add(Me.lbljoo_desc)
        Me.JdPanel.Controls.Add(Me.Label8)
        Me.JdPanel.Controls.Add(Me.DurationLabel)
        Me.JdPanel.Controls.Add(Me.Label7)
        Me.JdPanel.Controls.Add(Me.lbljoo_approxval)
        Me.JdPanel.Controls.Add(Me.Label6)
        Me.JdPanel.Controls.Add(Me.lbljoo_sizedesc)
        Me.JdPanel.Controls.Add(Me.Label5)
        Me.JdPanel.Controls.Add(Me.lbljoo_typedesc)
        Me.JdPanel.Controls.Add(Me.Label4)
        Me.JdPanel.Controls.Add(Me.LocationLabel)
        Me.JdPanel.Controls.Add(Me.label23)
        Me.JdPanel.Controls.Add(Me.lblcou_name)
        Me.JdPanel.Controls.Add(Me.Label1)
        Me.JdPanel.Controls.Add(Me.TjiPerLabel)
        Me.JdPanel.Controls.Add(Me.Label3)
        Me.JdPanel.Controls.Add(Me.Pic_country_flag)
        Me.JdPanel.Controls.Add(Me.ListBox25)
        Me.JdPanel.Controls.Add(Me.ListBox26)
        Me.JdPanel.Location = New System.Drawing.Point(5, 8)
        Me.JdPanel.Name = "JdPanel"
        Me.JdPanel.Size = New System.Drawing.Size(534, 604)
        Me.JdPanel.TabIndex = 293
        '
        'RrPanel
        '
        Me.RrPanel.Controls.Add(Me.RrDataGridView)
        Me.RrPanel.Controls.Add(Me.Label14)
        Me.RrPanel.Controls.Add(Me.ListBox15)
        Me.RrPanel.Controls.Add(Me.ListBox16)
        Me.RrPanel.Location = New System.Drawing.Point(7, 420)
        Me.RrPanel.Name = "RrPanel"
        Me.RrPanel.Size = New System.Drawing.Size(511, 180)
        Me.RrPanel.TabIndex = 310
        '
        'RrDataGridView
        '
        Me.RrDataGridView.AllowUserToAddRows = False
        Me.RrDataGridView.AllowUserToDeleteRows = False
        Me.RrDataGridView.AllowUserToResizeColumns = False
        Me.RrDataGridView.AllowUserToResizeRows = False
        Me.RrDataGridView.AutoGenerateColumns = False
        Me.RrDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.RrDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RrDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.RrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RrDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joor_desc, Me.joor_likelihooddesc, Me.joor_impactcost, Me.bim_cost_reduction, Me.joor_jobdelay, Me.joor_bimredcost})
        Me.RrDataGridView.DataSource = Me.BindingSource_Joor
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RrDataGridView.DefaultCellStyle = DataGridViewCellStyle18
        Me.RrDataGridView.Enabled = False
        Me.RrDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.RrDataGridView.Location = New System.Drawing.Point(6, 21)
        Me.RrDataGridView.MultiSelect = False
        Me.RrDataGridView.Name = "RrDataGridView"
        Me.RrDataGridView.ReadOnly = True
        Me.RrDataGridView.RowHeadersVisible = False
        Me.RrDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.RrDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.RrDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RrDataGridView.Size = New System.Drawing.Size(495, 155)
        Me.RrDataGridView.TabIndex = 169
        '
        'joor_desc
        '
        Me.joor_desc.DataPropertyName = "joor_desc"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joor_desc.DefaultCellStyle = DataGridViewCellStyle19
        Me.joor_desc.HeaderText = "Risk register"
        Me.joor_desc.Name = "joor_desc"
        Me.joor_desc.ReadOnly = True
        Me.joor_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_desc.Width = 220
        '
        'joor_likelihooddesc
        '
        Me.joor_likelihooddesc.DataPropertyName = "joor_likelihooddesc"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joor_likelihooddesc.DefaultCellStyle = DataGridViewCellStyle22
        Me.joor_likelihooddesc.HeaderText = "Likelihood occurs"
        Me.joor_likelihooddesc.Name = "joor_likelihooddesc"
        Me.joor_likelihooddesc.ReadOnly = True
        Me.joor_likelihooddesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_likelihooddesc.Width = 70
        '
        'joor_impactcost
        '
        Me.joor_impactcost.DataPropertyName = "joor_impactcost"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "###,##0"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.joor_impactcost.DefaultCellStyle = DataGridViewCellStyle23
        Me.joor_impactcost.HeaderText = "Impact cost"
        Me.joor_impactcost.Name = "joor_impactcost"
        Me.joor_impactcost.ReadOnly = True
        Me.joor_impactcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_impactcost.Width = 60
        '
        'bim_cost_reduction
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.bim_cost_reduction.DefaultCellStyle = DataGridViewCellStyle24
        Me.bim_cost_reduction.HeaderText = "Reduction in cost if BIM used"
        Me.bim_cost_reduction.Name = "bim_cost_reduction"
        Me.bim_cost_reduction.ReadOnly = True
        Me.bim_cost_reduction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.bim_cost_reduction.Width = 70
        '
        'joor_jobdelay
        '
        Me.joor_jobdelay.DataPropertyName = "joor_jobdelay"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "##0.0 \%"
        Me.joor_jobdelay.DefaultCellStyle = DataGridViewCellStyle25
        Me.joor_jobdelay.HeaderText = "Expected labour reduction"
        Me.joor_jobdelay.Name = "joor_jobdelay"
        Me.joor_jobdelay.ReadOnly = True
        Me.joor_jobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_jobdelay.Width = 70
        '
        'joor_bimredcost
        '
        Me.joor_bimredcost.DataPropertyName = "joor_bimredcost"
        Me.joor_bimredcost.HeaderText = "Reduction in cost if BIM used"
        Me.joor_bimredcost.Name = "joor_bimredcost"
        Me.joor_bimredcost.ReadOnly = True
        Me.joor_bimredcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_bimredcost.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(3, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(316, 16)
        Me.Label14.TabIndex = 168
        Me.Label14.Text = "RISK REGISTER"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox15
        '
        Me.ListBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox15.ForeColor = System.Drawing.Color.Black
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.Location = New System.Drawing.Point(908, 597)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.Size = New System.Drawing.Size(72, 17)
        Me.ListBox15.TabIndex = 6
        Me.ListBox15.Visible = False
        '
        'ListBox16
        '
        Me.ListBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox16.ForeColor = System.Drawing.Color.Black
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.Location = New System.Drawing.Point(865, 597)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(40, 17)
        Me.ListBox16.TabIndex = 4
        Me.ListBox16.Visible = False
        '
        'ClPanel
        '
        Me.ClPanel.Controls.Add(Me.ClTecPanel)
        Me.ClPanel.Controls.Add(Me.ClDcPanel)
        Me.ClPanel.Controls.Add(Me.ClDataGridView)
        Me.ClPanel.Controls.Add(Me.Label2)
        Me.ClPanel.Controls.Add(Me.ListBox17)
        Me.ClPanel.Controls.Add(Me.ListBox18)
        Me.ClPanel.Location = New System.Drawing.Point(8, 196)
        Me.ClPanel.Name = "ClPanel"
        Me.ClPanel.Size = New System.Drawing.Size(354, 220)
        Me.ClPanel.TabIndex = 311
        '
        'ClTecPanel
        '
        Me.ClTecPanel.Controls.Add(Me.lbljoo_estlabman)
        Me.ClTecPanel.Controls.Add(Me.lbljoo_estsitecost)
        Me.ClTecPanel.Controls.Add(Me.lbljoo_estbldcost)
        Me.ClTecPanel.Controls.Add(Me.ListBox13)
        Me.ClTecPanel.Controls.Add(Me.ListBox14)
        Me.ClTecPanel.Location = New System.Drawing.Point(6, 169)
        Me.ClTecPanel.Name = "ClTecPanel"
        Me.ClTecPanel.Size = New System.Drawing.Size(335, 18)
        Me.ClTecPanel.TabIndex = 292
        '
        'lbljoo_estlabman
        '
        Me.lbljoo_estlabman.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbljoo_estlabman.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estlabman.Location = New System.Drawing.Point(192, 1)
        Me.lbljoo_estlabman.Name = "lbljoo_estlabman"
        Me.lbljoo_estlabman.Size = New System.Drawing.Size(69, 15)
        Me.lbljoo_estlabman.TabIndex = 167
        Me.lbljoo_estlabman.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estsitecost
        '
        Me.lbljoo_estsitecost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbljoo_estsitecost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estsitecost.Location = New System.Drawing.Point(121, 1)
        Me.lbljoo_estsitecost.Name = "lbljoo_estsitecost"
        Me.lbljoo_estsitecost.Size = New System.Drawing.Size(69, 15)
        Me.lbljoo_estsitecost.TabIndex = 166
        Me.lbljoo_estsitecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estbldcost
        '
        Me.lbljoo_estbldcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbljoo_estbldcost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estbldcost.Location = New System.Drawing.Point(51, 1)
        Me.lbljoo_estbldcost.Name = "lbljoo_estbldcost"
        Me.lbljoo_estbldcost.Size = New System.Drawing.Size(69, 15)
        Me.lbljoo_estbldcost.TabIndex = 165
        Me.lbljoo_estbldcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox13
        '
        Me.ListBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox13.ForeColor = System.Drawing.Color.Black
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.Location = New System.Drawing.Point(908, 597)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(72, 17)
        Me.ListBox13.TabIndex = 6
        Me.ListBox13.Visible = False
        '
        'ListBox14
        '
        Me.ListBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox14.ForeColor = System.Drawing.Color.Black
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.Location = New System.Drawing.Point(865, 597)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.Size = New System.Drawing.Size(40, 17)
        Me.ListBox14.TabIndex = 4
        Me.ListBox14.Visible = False
        '
        'ClDcPanel
        '
        Me.ClDcPanel.Controls.Add(Me.Label12)
        Me.ClDcPanel.Controls.Add(Me.lbljoo_estdesfee)
        Me.ClDcPanel.Controls.Add(Me.ListBox1)
        Me.ClDcPanel.Controls.Add(Me.ListBox2)
        Me.ClDcPanel.Controls.Add(Me.Label13)
        Me.ClDcPanel.Location = New System.Drawing.Point(29, 194)
        Me.ClDcPanel.Name = "ClDcPanel"
        Me.ClDcPanel.Size = New System.Drawing.Size(283, 22)
        Me.ClDcPanel.TabIndex = 291
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(184, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 13)
        Me.Label12.TabIndex = 92
        Me.Label12.Text = "% of build cost"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbljoo_estdesfee
        '
        Me.lbljoo_estdesfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estdesfee.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estdesfee.Location = New System.Drawing.Point(143, 3)
        Me.lbljoo_estdesfee.Name = "lbljoo_estdesfee"
        Me.lbljoo_estdesfee.Size = New System.Drawing.Size(30, 15)
        Me.lbljoo_estdesfee.TabIndex = 91
        Me.lbljoo_estdesfee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(908, 597)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(72, 17)
        Me.ListBox1.TabIndex = 6
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox2.ForeColor = System.Drawing.Color.Black
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(865, 597)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(40, 17)
        Me.ListBox2.TabIndex = 4
        Me.ListBox2.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 13)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "Estimated design cost:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClDataGridView
        '
        Me.ClDataGridView.AllowUserToAddRows = False
        Me.ClDataGridView.AllowUserToDeleteRows = False
        Me.ClDataGridView.AllowUserToResizeColumns = False
        Me.ClDataGridView.AllowUserToResizeRows = False
        Me.ClDataGridView.AutoGenerateColumns = False
        Me.ClDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ClDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.ClDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joop_per, Me.joop_estbldcost, Me.joop_estsitecost, Me.joop_estlabman, Me.joop_planpercomp})
        Me.ClDataGridView.DataSource = Me.BindingSource_joop
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ClDataGridView.DefaultCellStyle = DataGridViewCellStyle33
        Me.ClDataGridView.Enabled = False
        Me.ClDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClDataGridView.Location = New System.Drawing.Point(6, 23)
        Me.ClDataGridView.MultiSelect = False
        Me.ClDataGridView.Name = "ClDataGridView"
        Me.ClDataGridView.ReadOnly = True
        Me.ClDataGridView.RowHeadersVisible = False
        Me.ClDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ClDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ClDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClDataGridView.Size = New System.Drawing.Size(335, 142)
        Me.ClDataGridView.TabIndex = 290
        '
        'joop_per
        '
        Me.joop_per.DataPropertyName = "joop_per"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joop_per.DefaultCellStyle = DataGridViewCellStyle27
        Me.joop_per.HeaderText = "Job period"
        Me.joop_per.Name = "joop_per"
        Me.joop_per.ReadOnly = True
        Me.joop_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joop_per.Width = 50
        '
        'joop_estbldcost
        '
        Me.joop_estbldcost.DataPropertyName = "joop_estbldcost"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "###,##0"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.joop_estbldcost.DefaultCellStyle = DataGridViewCellStyle28
        Me.joop_estbldcost.HeaderText = "Estimated build cost"
        Me.joop_estbldcost.Name = "joop_estbldcost"
        Me.joop_estbldcost.ReadOnly = True
        Me.joop_estbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joop_estbldcost.Width = 70
        '
        'joop_estsitecost
        '
        Me.joop_estsitecost.DataPropertyName = "joop_estsitecost"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "###,##0"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.joop_estsitecost.DefaultCellStyle = DataGridViewCellStyle29
        Me.joop_estsitecost.HeaderText = "Estimated site cost"
        Me.joop_estsitecost.Name = "joop_estsitecost"
        Me.joop_estsitecost.ReadOnly = True
        Me.joop_estsitecost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joop_estsitecost.Width = 70
        '
        'joop_estlabman
        '
        Me.joop_estlabman.DataPropertyName = "joop_estlabman"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "###,##0"
        Me.joop_estlabman.DefaultCellStyle = DataGridViewCellStyle30
        Me.joop_estlabman.HeaderText = "Planned labour"
        Me.joop_estlabman.Name = "joop_estlabman"
        Me.joop_estlabman.ReadOnly = True
        Me.joop_estlabman.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joop_estlabman.Width = 70
        '
        'joop_planpercomp
        '
        Me.joop_planpercomp.DataPropertyName = "joop_planpercomp"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "##0"
        Me.joop_planpercomp.DefaultCellStyle = DataGridViewCellStyle31
        Me.joop_planpercomp.HeaderText = "Cumul % complete"
        Me.joop_planpercomp.Name = "joop_planpercomp"
        Me.joop_planpercomp.ReadOnly = True
        Me.joop_planpercomp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joop_planpercomp.Width = 70
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(316, 16)
        Me.Label2.TabIndex = 289
        Me.Label2.Text = "ESTIMATED COSTS / PLANNED LABOUR SCHEDULE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox17
        '
        Me.ListBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox17.ForeColor = System.Drawing.Color.Black
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.Location = New System.Drawing.Point(908, 597)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(72, 17)
        Me.ListBox17.TabIndex = 6
        Me.ListBox17.Visible = False
        '
        'ListBox18
        '
        Me.ListBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox18.ForeColor = System.Drawing.Color.Black
        Me.ListBox18.FormattingEnabled = True
        Me.ListBox18.Location = New System.Drawing.Point(865, 597)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.Size = New System.Drawing.Size(40, 17)
        Me.ListBox18.TabIndex = 4
        Me.ListBox18.Visible = False
        '
        'Btn_Client_Details
        '
        Me.Btn_Client_Details.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Client_Details.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Client_Details.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Details.Location = New System.Drawing.Point(266, 171)
        Me.Btn_Client_Details.Name = "Btn_Client_Details"
        Me.Btn_Client_Details.Size = New System.Drawing.Size(55, 16)
        Me.Btn_Client_Details.TabIndex = 286
        Me.Btn_Client_Details.Text = "Details"
        Me.Btn_Client_Details.UseVisualStyleBackColor = False
        '
        'BimLabel
        '
        Me.BimLabel.AutoSize = True
        Me.BimLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimLabel.ForeColor = System.Drawing.Color.Black
        Me.BimLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BimLabel.Location = New System.Drawing.Point(218, 70)
        Me.BimLabel.Name = "BimLabel"
        Me.BimLabel.Size = New System.Drawing.Size(47, 13)
        Me.BimLabel.TabIndex = 309
        Me.BimLabel.Text = "Yes/No"
        Me.BimLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BimLabel.UseMnemonic = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(112, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 308
        Me.Label11.Text = "BIM model used:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcli_name
        '
        Me.lblcli_name.AutoSize = True
        Me.lblcli_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_name.ForeColor = System.Drawing.Color.Black
        Me.lblcli_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcli_name.Location = New System.Drawing.Point(218, 173)
        Me.lblcli_name.Name = "lblcli_name"
        Me.lblcli_name.Size = New System.Drawing.Size(40, 13)
        Me.lblcli_name.TabIndex = 307
        Me.lblcli_name.Text = "Client"
        Me.lblcli_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(171, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 306
        Me.Label10.Text = "Client:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_sectdesc
        '
        Me.lbljoo_sectdesc.AutoSize = True
        Me.lbljoo_sectdesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_sectdesc.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_sectdesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljoo_sectdesc.Location = New System.Drawing.Point(218, 155)
        Me.lbljoo_sectdesc.Name = "lbljoo_sectdesc"
        Me.lbljoo_sectdesc.Size = New System.Drawing.Size(44, 13)
        Me.lbljoo_sectdesc.TabIndex = 305
        Me.lbljoo_sectdesc.Text = "Sector"
        Me.lbljoo_sectdesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(167, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 304
        Me.Label9.Text = "Sector:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_desc
        '
        Me.lbljoo_desc.AutoSize = True
        Me.lbljoo_desc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_desc.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_desc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljoo_desc.Location = New System.Drawing.Point(218, 138)
        Me.lbljoo_desc.Name = "lbljoo_desc"
        Me.lbljoo_desc.Size = New System.Drawing.Size(71, 13)
        Me.lbljoo_desc.TabIndex = 303
        Me.lbljoo_desc.Text = "Description"
        Me.lbljoo_desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(140, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 13)
        Me.Label8.TabIndex = 302
        Me.Label8.Text = "Description:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DurationLabel
        '
        Me.DurationLabel.AutoSize = True
        Me.DurationLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DurationLabel.ForeColor = System.Drawing.Color.Black
        Me.DurationLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DurationLabel.Location = New System.Drawing.Point(218, 121)
        Me.DurationLabel.Name = "DurationLabel"
        Me.DurationLabel.Size = New System.Drawing.Size(56, 13)
        Me.DurationLabel.TabIndex = 301
        Me.DurationLabel.Text = "Duration"
        Me.DurationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(155, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 300
        Me.Label7.Text = "Duration:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_approxval
        '
        Me.lbljoo_approxval.AutoSize = True
        Me.lbljoo_approxval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_approxval.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_approxval.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljoo_approxval.Location = New System.Drawing.Point(218, 104)
        Me.lbljoo_approxval.Name = "lbljoo_approxval"
        Me.lbljoo_approxval.Size = New System.Drawing.Size(115, 13)
        Me.lbljoo_approxval.TabIndex = 299
        Me.lbljoo_approxval.Text = "Approximate value"
        Me.lbljoo_approxval.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(128, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 13)
        Me.Label6.TabIndex = 298
        Me.Label6.Text = "Approx value:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_sizedesc
        '
        Me.lbljoo_sizedesc.AutoSize = True
        Me.lbljoo_sizedesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_sizedesc.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_sizedesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljoo_sizedesc.Location = New System.Drawing.Point(218, 87)
        Me.lbljoo_sizedesc.Name = "lbljoo_sizedesc"
        Me.lbljoo_sizedesc.Size = New System.Drawing.Size(31, 13)
        Me.lbljoo_sizedesc.TabIndex = 297
        Me.lbljoo_sizedesc.Text = "Size"
        Me.lbljoo_sizedesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(180, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 296
        Me.Label5.Text = "Size:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_typedesc
        '
        Me.lbljoo_typedesc.AutoSize = True
        Me.lbljoo_typedesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_typedesc.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_typedesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljoo_typedesc.Location = New System.Drawing.Point(218, 53)
        Me.lbljoo_typedesc.Name = "lbljoo_typedesc"
        Me.lbljoo_typedesc.Size = New System.Drawing.Size(35, 13)
        Me.lbljoo_typedesc.TabIndex = 295
        Me.lbljoo_typedesc.Text = "Type"
        Me.lbljoo_typedesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbljoo_typedesc.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(176, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 294
        Me.Label4.Text = "Type:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LocationLabel
        '
        Me.LocationLabel.AutoSize = True
        Me.LocationLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LocationLabel.ForeColor = System.Drawing.Color.Black
        Me.LocationLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LocationLabel.Location = New System.Drawing.Point(218, 36)
        Me.LocationLabel.Name = "LocationLabel"
        Me.LocationLabel.Size = New System.Drawing.Size(54, 13)
        Me.LocationLabel.TabIndex = 293
        Me.LocationLabel.Text = "Location"
        Me.LocationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.ForeColor = System.Drawing.Color.Black
        Me.label23.Location = New System.Drawing.Point(157, 36)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(59, 13)
        Me.label23.TabIndex = 292
        Me.label23.Text = "Location:"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcou_name
        '
        Me.lblcou_name.AutoSize = True
        Me.lblcou_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcou_name.ForeColor = System.Drawing.Color.Black
        Me.lblcou_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcou_name.Location = New System.Drawing.Point(218, 19)
        Me.lblcou_name.Name = "lblcou_name"
        Me.lblcou_name.Size = New System.Drawing.Size(53, 13)
        Me.lblcou_name.TabIndex = 291
        Me.lblcou_name.Text = "Country"
        Me.lblcou_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(158, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 290
        Me.Label1.Text = "Country:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TjiPerLabel
        '
        Me.TjiPerLabel.AutoSize = True
        Me.TjiPerLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TjiPerLabel.ForeColor = System.Drawing.Color.Black
        Me.TjiPerLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TjiPerLabel.Location = New System.Drawing.Point(218, 2)
        Me.TjiPerLabel.Name = "TjiPerLabel"
        Me.TjiPerLabel.Size = New System.Drawing.Size(43, 13)
        Me.TjiPerLabel.TabIndex = 289
        Me.TjiPerLabel.Text = "Period"
        Me.TjiPerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(112, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 288
        Me.Label3.Text = "Period identified:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.Location = New System.Drawing.Point(8, 2)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(98, 67)
        Me.Pic_country_flag.TabIndex = 287
        Me.Pic_country_flag.TabStop = False
        '
        'ListBox25
        '
        Me.ListBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox25.ForeColor = System.Drawing.Color.Black
        Me.ListBox25.FormattingEnabled = True
        Me.ListBox25.Location = New System.Drawing.Point(908, 597)
        Me.ListBox25.Name = "ListBox25"
        Me.ListBox25.Size = New System.Drawing.Size(72, 17)
        Me.ListBox25.TabIndex = 6
        Me.ListBox25.Visible = False
        '
        'ListBox26
        '
        Me.ListBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox26.ForeColor = System.Drawing.Color.Black
        Me.ListBox26.FormattingEnabled = True
        Me.ListBox26.Location = New System.Drawing.Point(865, 597)
        Me.ListBox26.Name = "ListBox26"
        Me.ListBox26.Size = New System.Drawing.Size(40, 17)
        Me.ListBox26.TabIndex = 4
        Me.ListBox26.Visible = False
        '
        'Pan_Js_Proc
        '
        Me.Pan_Js_Proc.Controls.Add(Me.Pan_Js_Proc_Bi)
        Me.Pan_Js_Proc.Controls.Add(Me.Pan_Js_Proc_Br)
        Me.Pan_Js_Proc.Controls.Add(Me.Pan_Js_Proc_Bs)
        Me.Pan_Js_Proc.Controls.Add(Me.ListBox5)
        Me.Pan_Js_Proc.Controls.Add(Me.Pan_Js_Proc_Dc)
        Me.Pan_Js_Proc.Controls.Add(Me.ListBox6)
        Me.Pan_Js_Proc.Controls.Add(Me.Label15)
        Me.Pan_Js_Proc.Controls.Add(Me.Label16)
        Me.Pan_Js_Proc.Location = New System.Drawing.Point(545, 8)
        Me.Pan_Js_Proc.Name = "Pan_Js_Proc"
        Me.Pan_Js_Proc.Size = New System.Drawing.Size(407, 386)
        Me.Pan_Js_Proc.TabIndex = 292
        '
        'Pan_Js_Proc_Bi
        '
        Me.Pan_Js_Proc_Bi.Controls.Add(Me.Pan_Bid_Ratios)
        Me.Pan_Js_Proc_Bi.Controls.Add(Me.lbltji_clirelwhenbidding)
        Me.Pan_Js_Proc_Bi.Controls.Add(Me.Label29)
        Me.Pan_Js_Proc_Bi.Controls.Add(Me.Label28)
        Me.Pan_Js_Proc_Bi.Controls.Add(Me.ListBox23)
        Me.Pan_Js_Proc_Bi.Controls.Add(Me.ListBox24)
        Me.Pan_Js_Proc_Bi.Location = New System.Drawing.Point(10, 279)
        Me.Pan_Js_Proc_Bi.Name = "Pan_Js_Proc_Bi"
        Me.Pan_Js_Proc_Bi.Size = New System.Drawing.Size(387, 92)
        Me.Pan_Js_Proc_Bi.TabIndex = 159
        '
        'Pan_Bid_Ratios
        '
        Me.Pan_Bid_Ratios.Controls.Add(Me.lbl_valratio)
        Me.Pan_Bid_Ratios.Controls.Add(Me.ListBox7)
        Me.Pan_Bid_Ratios.Controls.Add(Me.ListBox8)
        Me.Pan_Bid_Ratios.Controls.Add(Me.Label30)
        Me.Pan_Bid_Ratios.Location = New System.Drawing.Point(8, 45)
        Me.Pan_Bid_Ratios.Name = "Pan_Bid_Ratios"
        Me.Pan_Bid_Ratios.Size = New System.Drawing.Size(311, 35)
        Me.Pan_Bid_Ratios.TabIndex = 159
        Me.Pan_Bid_Ratios.Visible = False
        '
        'lbl_valratio
        '
        Me.lbl_valratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_valratio.ForeColor = System.Drawing.Color.Black
        Me.lbl_valratio.Location = New System.Drawing.Point(253, 10)
        Me.lbl_valratio.Name = "lbl_valratio"
        Me.lbl_valratio.Size = New System.Drawing.Size(50, 15)
        Me.lbl_valratio.TabIndex = 154
        Me.lbl_valratio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox7
        '
        Me.ListBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox7.ForeColor = System.Drawing.Color.Black
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(908, 597)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(72, 17)
        Me.ListBox7.TabIndex = 6
        Me.ListBox7.Visible = False
        '
        'ListBox8
        '
        Me.ListBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox8.ForeColor = System.Drawing.Color.Black
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(865, 597)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(40, 17)
        Me.ListBox8.TabIndex = 4
        Me.ListBox8.Visible = False
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(-1, 1)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(248, 34)
        Me.Label30.TabIndex = 145
        Me.Label30.Text = "When progressing the job the expected value (turnover) for each man period is:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltji_clirelwhenbidding
        '
        Me.lbltji_clirelwhenbidding.AutoSize = True
        Me.lbltji_clirelwhenbidding.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltji_clirelwhenbidding.ForeColor = System.Drawing.Color.Black
        Me.lbltji_clirelwhenbidding.Location = New System.Drawing.Point(262, 24)
        Me.lbltji_clirelwhenbidding.Name = "lbltji_clirelwhenbidding"
        Me.lbltji_clirelwhenbidding.Size = New System.Drawing.Size(110, 13)
        Me.lbltji_clirelwhenbidding.TabIndex = 158
        Me.lbltji_clirelwhenbidding.Text = "Client relationship"
        Me.lbltji_clirelwhenbidding.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(-3, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(259, 14)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "The client relationship when bid submitted:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(2, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(158, 13)
        Me.Label28.TabIndex = 156
        Me.Label28.Text = "BIDDING INFORMATION"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox23
        '
        Me.ListBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox23.ForeColor = System.Drawing.Color.Black
        Me.ListBox23.FormattingEnabled = True
        Me.ListBox23.Location = New System.Drawing.Point(908, 597)
        Me.ListBox23.Name = "ListBox23"
        Me.ListBox23.Size = New System.Drawing.Size(72, 17)
        Me.ListBox23.TabIndex = 6
        Me.ListBox23.Visible = False
        '
        'ListBox24
        '
        Me.ListBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox24.ForeColor = System.Drawing.Color.Black
        Me.ListBox24.FormattingEnabled = True
        Me.ListBox24.Location = New System.Drawing.Point(865, 597)
        Me.ListBox24.Name = "ListBox24"
        Me.ListBox24.Size = New System.Drawing.Size(40, 17)
        Me.ListBox24.TabIndex = 4
        Me.ListBox24.Visible = False
        '
        'Pan_Js_Proc_Br
        '
        Me.Pan_Js_Proc_Br.Controls.Add(Me.Label60)
        Me.Pan_Js_Proc_Br.Controls.Add(Me.Btn_Tender_Report)
        Me.Pan_Js_Proc_Br.Controls.Add(Me.lbl_bidding_result)
        Me.Pan_Js_Proc_Br.Controls.Add(Me.ListBox21)
        Me.Pan_Js_Proc_Br.Controls.Add(Me.ListBox22)
        Me.Pan_Js_Proc_Br.Location = New System.Drawing.Point(10, 198)
        Me.Pan_Js_Proc_Br.Name = "Pan_Js_Proc_Br"
        Me.Pan_Js_Proc_Br.Size = New System.Drawing.Size(387, 72)
        Me.Pan_Js_Proc_Br.TabIndex = 158
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(-1, 3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(82, 13)
        Me.Label60.TabIndex = 159
        Me.Label60.Text = "BID RESULT"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_Tender_Report
        '
        Me.Btn_Tender_Report.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Tender_Report.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Tender_Report.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Tender_Report.Location = New System.Drawing.Point(3, 42)
        Me.Btn_Tender_Report.Name = "Btn_Tender_Report"
        Me.Btn_Tender_Report.Size = New System.Drawing.Size(100, 16)
        Me.Btn_Tender_Report.TabIndex = 157
        Me.Btn_Tender_Report.Text = "Tender Report"
        Me.Btn_Tender_Report.UseMnemonic = False
        Me.Btn_Tender_Report.UseVisualStyleBackColor = False
        '
        'lbl_bidding_result
        '
        Me.lbl_bidding_result.AutoSize = True
        Me.lbl_bidding_result.BackColor = System.Drawing.Color.Green
        Me.lbl_bidding_result.ForeColor = System.Drawing.Color.White
        Me.lbl_bidding_result.Location = New System.Drawing.Point(3, 22)
        Me.lbl_bidding_result.Name = "lbl_bidding_result"
        Me.lbl_bidding_result.Size = New System.Drawing.Size(53, 13)
        Me.lbl_bidding_result.TabIndex = 158
        Me.lbl_bidding_result.Text = "Job won"
        Me.lbl_bidding_result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox21
        '
        Me.ListBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox21.ForeColor = System.Drawing.Color.Black
        Me.ListBox21.FormattingEnabled = True
        Me.ListBox21.Location = New System.Drawing.Point(908, 597)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.Size = New System.Drawing.Size(72, 17)
        Me.ListBox21.TabIndex = 6
        Me.ListBox21.Visible = False
        '
        'ListBox22
        '
        Me.ListBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox22.ForeColor = System.Drawing.Color.Black
        Me.ListBox22.FormattingEnabled = True
        Me.ListBox22.Location = New System.Drawing.Point(865, 597)
        Me.ListBox22.Name = "ListBox22"
        Me.ListBox22.Size = New System.Drawing.Size(40, 17)
        Me.ListBox22.TabIndex = 4
        Me.ListBox22.Visible = False
        '
        'Pan_Js_Proc_Bs
        '
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.Btn_DD_Bid)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.BidLabel)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.lbltji_markup)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.lbltji_oncost)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.lbljoo_estsitecost_bid)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.lbljoo_estbldcost_bid)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.Label26)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.Label25)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.Label24)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.Label21)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.Label22)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.ListBox19)
        Me.Pan_Js_Proc_Bs.Controls.Add(Me.ListBox20)
        Me.Pan_Js_Proc_Bs.Location = New System.Drawing.Point(12, 77)
        Me.Pan_Js_Proc_Bs.Name = "Pan_Js_Proc_Bs"
        Me.Pan_Js_Proc_Bs.Size = New System.Drawing.Size(380, 111)
        Me.Pan_Js_Proc_Bs.TabIndex = 157
        '
        'Btn_DD_Bid
        '
        Me.Btn_DD_Bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Bid.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Bid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Bid.Location = New System.Drawing.Point(227, 88)
        Me.Btn_DD_Bid.Name = "Btn_DD_Bid"
        Me.Btn_DD_Bid.Size = New System.Drawing.Size(21, 16)
        Me.Btn_DD_Bid.TabIndex = 152
        Me.Btn_DD_Bid.Text = "?"
        Me.Btn_DD_Bid.UseVisualStyleBackColor = False
        '
        'BidLabel
        '
        Me.BidLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BidLabel.ForeColor = System.Drawing.Color.Black
        Me.BidLabel.Location = New System.Drawing.Point(136, 89)
        Me.BidLabel.Name = "BidLabel"
        Me.BidLabel.Size = New System.Drawing.Size(80, 15)
        Me.BidLabel.TabIndex = 162
        Me.BidLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltji_markup
        '
        Me.lbltji_markup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltji_markup.ForeColor = System.Drawing.Color.Black
        Me.lbltji_markup.Location = New System.Drawing.Point(186, 69)
        Me.lbltji_markup.Name = "lbltji_markup"
        Me.lbltji_markup.Size = New System.Drawing.Size(30, 15)
        Me.lbltji_markup.TabIndex = 161
        Me.lbltji_markup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltji_oncost
        '
        Me.lbltji_oncost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltji_oncost.ForeColor = System.Drawing.Color.Black
        Me.lbltji_oncost.Location = New System.Drawing.Point(136, 48)
        Me.lbltji_oncost.Name = "lbltji_oncost"
        Me.lbltji_oncost.Size = New System.Drawing.Size(80, 15)
        Me.lbltji_oncost.TabIndex = 160
        Me.lbltji_oncost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estsitecost_bid
        '
        Me.lbljoo_estsitecost_bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estsitecost_bid.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estsitecost_bid.Location = New System.Drawing.Point(136, 27)
        Me.lbljoo_estsitecost_bid.Name = "lbljoo_estsitecost_bid"
        Me.lbljoo_estsitecost_bid.Size = New System.Drawing.Size(80, 15)
        Me.lbljoo_estsitecost_bid.TabIndex = 159
        Me.lbljoo_estsitecost_bid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estbldcost_bid
        '
        Me.lbljoo_estbldcost_bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estbldcost_bid.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estbldcost_bid.Location = New System.Drawing.Point(136, 6)
        Me.lbljoo_estbldcost_bid.Name = "lbljoo_estbldcost_bid"
        Me.lbljoo_estbldcost_bid.Size = New System.Drawing.Size(80, 15)
        Me.lbljoo_estbldcost_bid.TabIndex = 158
        Me.lbljoo_estbldcost_bid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(100, 89)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 157
        Me.Label26.Text = "Bid:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(71, 69)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 13)
        Me.Label25.TabIndex = 156
        Me.Label25.Text = "Mark-up:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(76, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 13)
        Me.Label24.TabIndex = 155
        Me.Label24.Text = "On cost:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(11, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 13)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "Estimated site cost:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(4, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(126, 13)
        Me.Label22.TabIndex = 153
        Me.Label22.Text = "Estimated build cost:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox19
        '
        Me.ListBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox19.ForeColor = System.Drawing.Color.Black
        Me.ListBox19.FormattingEnabled = True
        Me.ListBox19.Location = New System.Drawing.Point(908, 597)
        Me.ListBox19.Name = "ListBox19"
        Me.ListBox19.Size = New System.Drawing.Size(72, 17)
        Me.ListBox19.TabIndex = 6
        Me.ListBox19.Visible = False
        '
        'ListBox20
        '
        Me.ListBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox20.ForeColor = System.Drawing.Color.Black
        Me.ListBox20.FormattingEnabled = True
        Me.ListBox20.Location = New System.Drawing.Point(865, 597)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.Size = New System.Drawing.Size(40, 17)
        Me.ListBox20.TabIndex = 4
        Me.ListBox20.Visible = False
        '
        'ListBox5
        '
        Me.ListBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox5.ForeColor = System.Drawing.Color.Black
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(908, 597)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(72, 17)
        Me.ListBox5.TabIndex = 6
        Me.ListBox5.Visible = False
        '
        'Pan_Js_Proc_Dc
        '
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.Btn_Design_Consultant_Details)
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.Label17)
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.lbljoo_estdesfee_bid)
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.ListBox3)
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.ListBox4)
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.Label19)
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.Label20)
        Me.Pan_Js_Proc_Dc.Controls.Add(Me.lblcod_name_bid)
        Me.Pan_Js_Proc_Dc.Location = New System.Drawing.Point(8, 42)
        Me.Pan_Js_Proc_Dc.Name = "Pan_Js_Proc_Dc"
        Me.Pan_Js_Proc_Dc.Size = New System.Drawing.Size(373, 32)
        Me.Pan_Js_Proc_Dc.TabIndex = 135
        '
        'Btn_Design_Consultant_Details
        '
        Me.Btn_Design_Consultant_Details.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Design_Consultant_Details.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Design_Consultant_Details.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Design_Consultant_Details.Location = New System.Drawing.Point(250, 14)
        Me.Btn_Design_Consultant_Details.Name = "Btn_Design_Consultant_Details"
        Me.Btn_Design_Consultant_Details.Size = New System.Drawing.Size(55, 16)
        Me.Btn_Design_Consultant_Details.TabIndex = 6
        Me.Btn_Design_Consultant_Details.Text = "Details"
        Me.Btn_Design_Consultant_Details.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(233, -1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 13)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "% of build cost"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbljoo_estdesfee_bid
        '
        Me.lbljoo_estdesfee_bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estdesfee_bid.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estdesfee_bid.Location = New System.Drawing.Point(194, -3)
        Me.lbljoo_estdesfee_bid.Name = "lbljoo_estdesfee_bid"
        Me.lbljoo_estdesfee_bid.Size = New System.Drawing.Size(30, 15)
        Me.lbljoo_estdesfee_bid.TabIndex = 91
        Me.lbljoo_estdesfee_bid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox3.ForeColor = System.Drawing.Color.Black
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(908, 597)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(72, 17)
        Me.ListBox3.TabIndex = 6
        Me.ListBox3.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox4.ForeColor = System.Drawing.Color.Black
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(865, 597)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(40, 17)
        Me.ListBox4.TabIndex = 4
        Me.ListBox4.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(136, 13)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "Estimated design cost:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(35, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 13)
        Me.Label20.TabIndex = 136
        Me.Label20.Text = "Consultant used:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcod_name_bid
        '
        Me.lblcod_name_bid.AutoSize = True
        Me.lblcod_name_bid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblcod_name_bid.Location = New System.Drawing.Point(145, 16)
        Me.lblcod_name_bid.Name = "lblcod_name_bid"
        Me.lblcod_name_bid.Size = New System.Drawing.Size(99, 13)
        Me.lblcod_name_bid.TabIndex = 146
        Me.lblcod_name_bid.Text = "Consultant used"
        Me.lblcod_name_bid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox6
        '
        Me.ListBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox6.ForeColor = System.Drawing.Color.Black
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(865, 597)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(40, 17)
        Me.ListBox6.TabIndex = 4
        Me.ListBox6.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(407, 19)
        Me.Label15.TabIndex = 133
        Me.Label15.Text = "PROCUREMENT DETAILS"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 13)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "BID SUBMITTED"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EiFrmTemAnaJobInd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_choice_jp)
        Me.Controls.Add(Me.lbl_choice_js)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.JsPanel)
        Me.Controls.Add(Me.Pan_Jp)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaJobInd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Job Details"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.BindingSource_Joor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_joop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Joo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Toj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Jp.ResumeLayout(False)
        Me.Pan_Jp_Detail.ResumeLayout(False)
        Me.Pan_Jp_Detail.PerformLayout()
        Me.Pan_Jp_Dc.ResumeLayout(False)
        Me.Pan_Jp_Dc.PerformLayout()
        Me.Pan_Completion_Ratio.ResumeLayout(False)
        Me.Pan_Completion_Ratio.PerformLayout()
        Me.JpKiPanel.ResumeLayout(False)
        Me.JpKiPanel.PerformLayout()
        CType(Me.Dgv_Results_Jp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JsPanel.ResumeLayout(False)
        Me.JdPanel.ResumeLayout(False)
        Me.JdPanel.PerformLayout()
        Me.RrPanel.ResumeLayout(False)
        CType(Me.RrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClPanel.ResumeLayout(False)
        Me.ClTecPanel.ResumeLayout(False)
        Me.ClDcPanel.ResumeLayout(False)
        Me.ClDcPanel.PerformLayout()
        CType(Me.ClDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Js_Proc.ResumeLayout(False)
        Me.Pan_Js_Proc.PerformLayout()
        Me.Pan_Js_Proc_Bi.ResumeLayout(False)
        Me.Pan_Js_Proc_Bi.PerformLayout()
        Me.Pan_Bid_Ratios.ResumeLayout(False)
        Me.Pan_Js_Proc_Br.ResumeLayout(False)
        Me.Pan_Js_Proc_Br.PerformLayout()
        Me.Pan_Js_Proc_Bs.ResumeLayout(False)
        Me.Pan_Js_Proc_Bs.PerformLayout()
        Me.Pan_Js_Proc_Dc.ResumeLayout(False)
        Me.Pan_Js_Proc_Dc.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
