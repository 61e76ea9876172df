Partial Class EiFrmTemAnaJobPerf
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaJobPerf))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Management_Consultants_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Graphical_Analysis = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_choice_jw = New System.Windows.Forms.Label()
        Me.lbl_choice_aji = New System.Windows.Forms.Label()
        Me.Pan_Aji = New System.Windows.Forms.Panel()
        Me.Cmb_Filter_Clients = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Sector = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Size = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Type = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Status = New System.Windows.Forms.ComboBox()
        Me.LB_Aji = New System.Windows.Forms.ListBox()
        Me.Cmb_Filter_Countrys = New System.Windows.Forms.ComboBox()
        Me.DGV_Aji = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum_aji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name_aji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_statusdesc_aji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_type_aji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sizedesc_aji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc_aji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cli_name_aji = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Aji = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pan_Jw = New System.Windows.Forms.Panel()
        Me.BindingSource_Jw_Rcd = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Jw_Rac = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Jw_Ret = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pan_Jp_Ki = New System.Windows.Forms.Panel()
        Me.lbl_ki_1_bullet = New System.Windows.Forms.Label()
        Me.lbl_ki_1 = New System.Windows.Forms.Label()
        Me.LB_Jw = New System.Windows.Forms.ListBox()
        Me.BindingSource_Jw_Sum = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pan_Jw_Sum = New System.Windows.Forms.Panel()
        Me.LB_Jw_Sum = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dgv_Jw_Sum = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum_jw_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sizedesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_statusdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobcompletionperiod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_compratio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_npp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_cumulcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_cumulprofit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_cumulprofitpercost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Jw_Rcd = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DGV_Jw_Rcd = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum_disp_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_statusdesc_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectshort_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_desc_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_likelihooddesc_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_impactcost_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdr_contingency_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_riskstruck_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_per_disp_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affinvonjobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_adjjobdelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Jw_ra = New System.Windows.Forms.Panel()
        Me.DGV_Jw_Ret = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum_disp_ret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name_ret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc_ret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cli_name_ret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_completed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_per_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_meaval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_cliret = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_retheld = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_retrepaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Jw_Rac = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Dgv_Jw_Rac = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum_disp_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_statusdesc_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectshort_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_desc_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_likelihooddesc_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_impactcost_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdr_contingency_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_riskstruck_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_per_disp_c = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affinvonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affqhseonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affprjmanonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_affbimonriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tojr_adjriskcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_adjriskcostpercont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Menu_Main.SuspendLayout()
        Me.Pan_Aji.SuspendLayout()
        CType(Me.DGV_Aji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Aji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Jw.SuspendLayout()
        CType(Me.BindingSource_Jw_Rcd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Jw_Rac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Jw_Ret, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Jp_Ki.SuspendLayout()
        CType(Me.BindingSource_Jw_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Jw_Sum.SuspendLayout()
        CType(Me.Dgv_Jw_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Jw_Rcd.SuspendLayout()
        CType(Me.DGV_Jw_Rcd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Jw_ra.SuspendLayout()
        CType(Me.DGV_Jw_Ret, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Jw_Rac.SuspendLayout()
        CType(Me.Dgv_Jw_Rac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Management_Consultants_Report, Me.Mnu_Graphical_Analysis})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(994, 24)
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
        'lbl_choice_jw
        '
        Me.lbl_choice_jw.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_jw.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_jw.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_jw.Location = New System.Drawing.Point(200, 30)
        Me.lbl_choice_jw.Name = "lbl_choice_jw"
        Me.lbl_choice_jw.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_jw.TabIndex = 2
        Me.lbl_choice_jw.Text = "JOBS WON"
        Me.lbl_choice_jw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_jw.UseMnemonic = False
        '
        'lbl_choice_aji
        '
        Me.lbl_choice_aji.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_aji.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_aji.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_aji.Location = New System.Drawing.Point(5, 30)
        Me.lbl_choice_aji.Name = "lbl_choice_aji"
        Me.lbl_choice_aji.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_aji.TabIndex = 0
        Me.lbl_choice_aji.Text = "ALL JOBS IDENTIFIED"
        Me.lbl_choice_aji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_aji.UseMnemonic = False
        '
        'Pan_Aji
        '
        Me.Pan_Aji.Controls.Add(Me.Cmb_Filter_Clients)
        Me.Pan_Aji.Controls.Add(Me.Cmb_Filter_Sector)
        Me.Pan_Aji.Controls.Add(Me.Cmb_Filter_Size)
        Me.Pan_Aji.Controls.Add(Me.Cmb_Filter_Type)
        Me.Pan_Aji.Controls.Add(Me.Cmb_Filter_Status)
        Me.Pan_Aji.Controls.Add(Me.LB_Aji)
        Me.Pan_Aji.Controls.Add(Me.Cmb_Filter_Countrys)
        Me.Pan_Aji.Controls.Add(Me.DGV_Aji)
        Me.Pan_Aji.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Aji.Name = "Pan_Aji"
        Me.Pan_Aji.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Aji.TabIndex = 143
        '
        'Cmb_Filter_Clients
        '
        Me.Cmb_Filter_Clients.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Clients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Clients.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Clients.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Clients.FormattingEnabled = True
        Me.Cmb_Filter_Clients.Items.AddRange(New Object() {"[ALL]"})
        Me.Cmb_Filter_Clients.Location = New System.Drawing.Point(776, 0)
        Me.Cmb_Filter_Clients.Name = "Cmb_Filter_Clients"
        Me.Cmb_Filter_Clients.Size = New System.Drawing.Size(189, 21)
        Me.Cmb_Filter_Clients.TabIndex = 14
        '
        'Cmb_Filter_Sector
        '
        Me.Cmb_Filter_Sector.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Sector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Sector.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Sector.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Sector.FormattingEnabled = True
        Me.Cmb_Filter_Sector.Items.AddRange(New Object() {"[ALL]"})
        Me.Cmb_Filter_Sector.Location = New System.Drawing.Point(635, 0)
        Me.Cmb_Filter_Sector.Name = "Cmb_Filter_Sector"
        Me.Cmb_Filter_Sector.Size = New System.Drawing.Size(140, 21)
        Me.Cmb_Filter_Sector.TabIndex = 12
        '
        'Cmb_Filter_Size
        '
        Me.Cmb_Filter_Size.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Size.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Size.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Size.FormattingEnabled = True
        Me.Cmb_Filter_Size.Items.AddRange(New Object() {"[ALL]", "Large", "Medium", "Small"})
        Me.Cmb_Filter_Size.Location = New System.Drawing.Point(410, 0)
        Me.Cmb_Filter_Size.Name = "Cmb_Filter_Size"
        Me.Cmb_Filter_Size.Size = New System.Drawing.Size(61, 21)
        Me.Cmb_Filter_Size.TabIndex = 10
        '
        'Cmb_Filter_Type
        '
        Me.Cmb_Filter_Type.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Type.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Type.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Type.FormattingEnabled = True
        Me.Cmb_Filter_Type.Items.AddRange(New Object() {"[ALL]", "BO", "DB"})
        Me.Cmb_Filter_Type.Location = New System.Drawing.Point(331, 0)
        Me.Cmb_Filter_Type.Name = "Cmb_Filter_Type"
        Me.Cmb_Filter_Type.Size = New System.Drawing.Size(40, 21)
        Me.Cmb_Filter_Type.TabIndex = 8
        '
        'Cmb_Filter_Status
        '
        Me.Cmb_Filter_Status.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Status.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Status.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Status.FormattingEnabled = True
        Me.Cmb_Filter_Status.Items.AddRange(New Object() {"[ALL]", "Procurement stage", "No attempt made to procure", "Procurement not successful", "Procurement successful", "In progress", "Completed (all)", "Completed (early)", "Completed (on time)", "Completed (late)"})
        Me.Cmb_Filter_Status.Location = New System.Drawing.Point(160, 0)
        Me.Cmb_Filter_Status.Name = "Cmb_Filter_Status"
        Me.Cmb_Filter_Status.Size = New System.Drawing.Size(170, 21)
        Me.Cmb_Filter_Status.TabIndex = 6
        '
        'LB_Aji
        '
        Me.LB_Aji.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Aji.ForeColor = System.Drawing.Color.Black
        Me.LB_Aji.FormattingEnabled = True
        Me.LB_Aji.Location = New System.Drawing.Point(0, 597)
        Me.LB_Aji.Name = "LB_Aji"
        Me.LB_Aji.Size = New System.Drawing.Size(160, 17)
        Me.LB_Aji.TabIndex = 18
        Me.LB_Aji.Visible = False
        '
        'Cmb_Filter_Countrys
        '
        Me.Cmb_Filter_Countrys.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Countrys.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Countrys.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Countrys.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Countrys.FormattingEnabled = True
        Me.Cmb_Filter_Countrys.Items.AddRange(New Object() {"[ALL]"})
        Me.Cmb_Filter_Countrys.Location = New System.Drawing.Point(29, 0)
        Me.Cmb_Filter_Countrys.Name = "Cmb_Filter_Countrys"
        Me.Cmb_Filter_Countrys.Size = New System.Drawing.Size(130, 21)
        Me.Cmb_Filter_Countrys.TabIndex = 4
        '
        'DGV_Aji
        '
        Me.DGV_Aji.AllowUserToAddRows = False
        Me.DGV_Aji.AllowUserToDeleteRows = False
        Me.DGV_Aji.AllowUserToResizeColumns = False
        Me.DGV_Aji.AllowUserToResizeRows = False
        Me.DGV_Aji.AutoGenerateColumns = False
        Me.DGV_Aji.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Aji.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Aji.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Aji.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Aji.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_aji, Me.cou_name_aji, Me.tji_statusdesc_aji, Me.joo_type_aji, Me.bimmodelused, Me.joo_sizedesc_aji, Me.joo_desc, Me.joo_sectdesc_aji, Me.cli_name_aji, Me.joo_bimmodelused})
        Me.DGV_Aji.DataSource = Me.BindingSource_Aji
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Aji.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Aji.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Aji.Location = New System.Drawing.Point(0, 21)
        Me.DGV_Aji.MultiSelect = False
        Me.DGV_Aji.Name = "DGV_Aji"
        Me.DGV_Aji.ReadOnly = True
        Me.DGV_Aji.RowHeadersVisible = False
        Me.DGV_Aji.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Aji.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Aji.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Aji.Size = New System.Drawing.Size(982, 572)
        Me.DGV_Aji.TabIndex = 16
        '
        'joo_jobnum_aji
        '
        Me.joo_jobnum_aji.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_aji.DefaultCellStyle = DataGridViewCellStyle3
        Me.joo_jobnum_aji.HeaderText = "Job"
        Me.joo_jobnum_aji.Name = "joo_jobnum_aji"
        Me.joo_jobnum_aji.ReadOnly = True
        Me.joo_jobnum_aji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_aji.Width = 30
        '
        'cou_name_aji
        '
        Me.cou_name_aji.DataPropertyName = "cou_name"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name_aji.DefaultCellStyle = DataGridViewCellStyle4
        Me.cou_name_aji.HeaderText = "Country"
        Me.cou_name_aji.Name = "cou_name_aji"
        Me.cou_name_aji.ReadOnly = True
        Me.cou_name_aji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name_aji.Width = 130
        '
        'tji_statusdesc_aji
        '
        Me.tji_statusdesc_aji.DataPropertyName = "tji_statusdesc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tji_statusdesc_aji.DefaultCellStyle = DataGridViewCellStyle5
        Me.tji_statusdesc_aji.HeaderText = "Status"
        Me.tji_statusdesc_aji.Name = "tji_statusdesc_aji"
        Me.tji_statusdesc_aji.ReadOnly = True
        Me.tji_statusdesc_aji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_statusdesc_aji.Width = 170
        '
        'joo_type_aji
        '
        Me.joo_type_aji.DataPropertyName = "joo_type"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type_aji.DefaultCellStyle = DataGridViewCellStyle6
        Me.joo_type_aji.HeaderText = "Type"
        Me.joo_type_aji.Name = "joo_type_aji"
        Me.joo_type_aji.ReadOnly = True
        Me.joo_type_aji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type_aji.Width = 40
        '
        'bimmodelused
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.bimmodelused.DefaultCellStyle = DataGridViewCellStyle7
        Me.bimmodelused.HeaderText = "BIM"
        Me.bimmodelused.Name = "bimmodelused"
        Me.bimmodelused.ReadOnly = True
        Me.bimmodelused.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.bimmodelused.Width = 40
        '
        'joo_sizedesc_aji
        '
        Me.joo_sizedesc_aji.DataPropertyName = "joo_sizedesc"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sizedesc_aji.DefaultCellStyle = DataGridViewCellStyle8
        Me.joo_sizedesc_aji.HeaderText = "Size"
        Me.joo_sizedesc_aji.Name = "joo_sizedesc_aji"
        Me.joo_sizedesc_aji.ReadOnly = True
        Me.joo_sizedesc_aji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sizedesc_aji.Width = 60
        '
        'joo_desc
        '
        Me.joo_desc.DataPropertyName = "joo_desc"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.joo_desc.DefaultCellStyle = DataGridViewCellStyle9
        Me.joo_desc.HeaderText = "Description"
        Me.joo_desc.Name = "joo_desc"
        Me.joo_desc.ReadOnly = True
        Me.joo_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_desc.Width = 165
        '
        'joo_sectdesc_aji
        '
        Me.joo_sectdesc_aji.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc_aji.DefaultCellStyle = DataGridViewCellStyle10
        Me.joo_sectdesc_aji.HeaderText = "Sector"
        Me.joo_sectdesc_aji.Name = "joo_sectdesc_aji"
        Me.joo_sectdesc_aji.ReadOnly = True
        Me.joo_sectdesc_aji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc_aji.Width = 140
        '
        'cli_name_aji
        '
        Me.cli_name_aji.DataPropertyName = "cli_name"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name_aji.DefaultCellStyle = DataGridViewCellStyle11
        Me.cli_name_aji.HeaderText = "Client"
        Me.cli_name_aji.Name = "cli_name_aji"
        Me.cli_name_aji.ReadOnly = True
        Me.cli_name_aji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name_aji.Width = 190
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused.Visible = False
        Me.joo_bimmodelused.Width = 40
        '
        'BindingSource_Aji
        '
        Me.BindingSource_Aji.AllowNew = False
        Me.BindingSource_Aji.Sort = ""
        '
        'Pan_Jw
        '
        Me.Pan_Jw.Controls.Add(Me.Pan_Jw_Rac)
        Me.Pan_Jw.Controls.Add(Me.Pan_Jw_ra)
        Me.Pan_Jw.Controls.Add(Me.Pan_Jw_Rcd)
        Me.Pan_Jw.Controls.Add(Me.Pan_Jw_Sum)
        Me.Pan_Jw.Controls.Add(Me.Pan_Jp_Ki)
        Me.Pan_Jw.Controls.Add(Me.LB_Jw)
        Me.Pan_Jw.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Jw.Name = "Pan_Jw"
        Me.Pan_Jw.Size = New System.Drawing.Size(982, 615)
        Me.Pan_Jw.TabIndex = 144
        '
        'BindingSource_Jw_Rcd
        '
        Me.BindingSource_Jw_Rcd.AllowNew = False
        Me.BindingSource_Jw_Rcd.Sort = ""
        '
        'BindingSource_Jw_Rac
        '
        Me.BindingSource_Jw_Rac.AllowNew = False
        Me.BindingSource_Jw_Rac.Sort = ""
        '
        'BindingSource_Jw_Ret
        '
        Me.BindingSource_Jw_Ret.AllowNew = False
        Me.BindingSource_Jw_Ret.Sort = ""
        '
        'Pan_Jp_Ki
        '
        Me.Pan_Jp_Ki.Controls.Add(Me.lbl_ki_1_bullet)
        Me.Pan_Jp_Ki.Controls.Add(Me.lbl_ki_1)
        Me.Pan_Jp_Ki.Location = New System.Drawing.Point(203, 0)
        Me.Pan_Jp_Ki.Name = "Pan_Jp_Ki"
        Me.Pan_Jp_Ki.Size = New System.Drawing.Size(777, 27)
        Me.Pan_Jp_Ki.TabIndex = 297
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
        'lbl_ki_1
        '
        Me.lbl_ki_1.AutoSize = True
        Me.lbl_ki_1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ki_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_ki_1.Location = New System.Drawing.Point(20, 1)
        Me.lbl_ki_1.Name = "lbl_ki_1"
        Me.lbl_ki_1.Size = New System.Drawing.Size(750, 12)
        Me.lbl_ki_1.TabIndex = 69
        Me.lbl_ki_1.Text = "[Completion Ratio]  Measure of how efficiently a job is completed in its final pe" & _
    "riod based upon the labour allocated (0=worse possible; 1 is perfect)"
        Me.lbl_ki_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_ki_1.UseMnemonic = False
        '
        'LB_Jw
        '
        Me.LB_Jw.BackColor = System.Drawing.Color.White
        Me.LB_Jw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Jw.ForeColor = System.Drawing.Color.Black
        Me.LB_Jw.FormattingEnabled = True
        Me.LB_Jw.Items.AddRange(New Object() {"Summary", "Risk analysis (Cost)", "Risk analysis (Delays)", "Retention analysis"})
        Me.LB_Jw.Location = New System.Drawing.Point(0, 0)
        Me.LB_Jw.Name = "LB_Jw"
        Me.LB_Jw.Size = New System.Drawing.Size(133, 52)
        Me.LB_Jw.TabIndex = 20
        '
        'BindingSource_Jw_Sum
        '
        Me.BindingSource_Jw_Sum.AllowNew = False
        Me.BindingSource_Jw_Sum.Sort = ""
        '
        'Pan_Jw_Sum
        '
        Me.Pan_Jw_Sum.Controls.Add(Me.LB_Jw_Sum)
        Me.Pan_Jw_Sum.Controls.Add(Me.Label1)
        Me.Pan_Jw_Sum.Controls.Add(Me.Label4)
        Me.Pan_Jw_Sum.Controls.Add(Me.Dgv_Jw_Sum)
        Me.Pan_Jw_Sum.Location = New System.Drawing.Point(0, 57)
        Me.Pan_Jw_Sum.Name = "Pan_Jw_Sum"
        Me.Pan_Jw_Sum.Size = New System.Drawing.Size(982, 560)
        Me.Pan_Jw_Sum.TabIndex = 303
        '
        'LB_Jw_Sum
        '
        Me.LB_Jw_Sum.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Jw_Sum.ForeColor = System.Drawing.Color.Black
        Me.LB_Jw_Sum.FormattingEnabled = True
        Me.LB_Jw_Sum.Location = New System.Drawing.Point(1, 534)
        Me.LB_Jw_Sum.Name = "LB_Jw_Sum"
        Me.LB_Jw_Sum.Size = New System.Drawing.Size(160, 17)
        Me.LB_Jw_Sum.TabIndex = 24
        Me.LB_Jw_Sum.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(703, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 15)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "Progress details"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(622, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 15)
        Me.Label4.TabIndex = 129
        Me.Label4.Text = "Completion"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Jw_Sum
        '
        Me.Dgv_Jw_Sum.AllowUserToAddRows = False
        Me.Dgv_Jw_Sum.AllowUserToDeleteRows = False
        Me.Dgv_Jw_Sum.AllowUserToResizeColumns = False
        Me.Dgv_Jw_Sum.AllowUserToResizeRows = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dgv_Jw_Sum.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.Dgv_Jw_Sum.AutoGenerateColumns = False
        Me.Dgv_Jw_Sum.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Jw_Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Jw_Sum.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Dgv_Jw_Sum.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Jw_Sum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_jw_sum, Me.cou_id, Me.joo_type, Me.joo_sizedesc, Me.joo_sectdesc, Me.cli_name, Me.tji_statusdesc, Me.ad_jobcompletionperiod, Me.ad_compratio, Me.ad_npp, Me.ad_cumulcost, Me.ad_cumulprofit, Me.ad_cumulprofitpercost})
        Me.Dgv_Jw_Sum.DataSource = Me.BindingSource_Jw_Sum
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Jw_Sum.DefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_Jw_Sum.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Jw_Sum.Location = New System.Drawing.Point(1, 17)
        Me.Dgv_Jw_Sum.MultiSelect = False
        Me.Dgv_Jw_Sum.Name = "Dgv_Jw_Sum"
        Me.Dgv_Jw_Sum.ReadOnly = True
        Me.Dgv_Jw_Sum.RowHeadersVisible = False
        Me.Dgv_Jw_Sum.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Jw_Sum.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Jw_Sum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Jw_Sum.Size = New System.Drawing.Size(977, 514)
        Me.Dgv_Jw_Sum.TabIndex = 22
        '
        'joo_jobnum_jw_sum
        '
        Me.joo_jobnum_jw_sum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_jw_sum.DefaultCellStyle = DataGridViewCellStyle15
        Me.joo_jobnum_jw_sum.HeaderText = "Job"
        Me.joo_jobnum_jw_sum.Name = "joo_jobnum_jw_sum"
        Me.joo_jobnum_jw_sum.ReadOnly = True
        Me.joo_jobnum_jw_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_jw_sum.Width = 30
        '
        'cou_id
        '
        Me.cou_id.DataPropertyName = "cou_id"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id.DefaultCellStyle = DataGridViewCellStyle16
        Me.cou_id.HeaderText = "In"
        Me.cou_id.Name = "cou_id"
        Me.cou_id.ReadOnly = True
        Me.cou_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id.Width = 35
        '
        'joo_type
        '
        Me.joo_type.DataPropertyName = "joo_type"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type.DefaultCellStyle = DataGridViewCellStyle17
        Me.joo_type.HeaderText = "Type"
        Me.joo_type.Name = "joo_type"
        Me.joo_type.ReadOnly = True
        Me.joo_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type.Width = 40
        '
        'joo_sizedesc
        '
        Me.joo_sizedesc.DataPropertyName = "joo_sizedesc"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sizedesc.DefaultCellStyle = DataGridViewCellStyle18
        Me.joo_sizedesc.HeaderText = "Size"
        Me.joo_sizedesc.Name = "joo_sizedesc"
        Me.joo_sizedesc.ReadOnly = True
        Me.joo_sizedesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sizedesc.Width = 55
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle19
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'cli_name
        '
        Me.cli_name.DataPropertyName = "cli_name"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name.DefaultCellStyle = DataGridViewCellStyle20
        Me.cli_name.HeaderText = "Client"
        Me.cli_name.Name = "cli_name"
        Me.cli_name.ReadOnly = True
        Me.cli_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name.Width = 190
        '
        'tji_statusdesc
        '
        Me.tji_statusdesc.DataPropertyName = "tji_statusdesc"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tji_statusdesc.DefaultCellStyle = DataGridViewCellStyle21
        Me.tji_statusdesc.HeaderText = "Status"
        Me.tji_statusdesc.Name = "tji_statusdesc"
        Me.tji_statusdesc.ReadOnly = True
        Me.tji_statusdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_statusdesc.Width = 130
        '
        'ad_jobcompletionperiod
        '
        Me.ad_jobcompletionperiod.DataPropertyName = "ad_jobcompletionperiod"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "##"
        Me.ad_jobcompletionperiod.DefaultCellStyle = DataGridViewCellStyle22
        Me.ad_jobcompletionperiod.HeaderText = "In per"
        Me.ad_jobcompletionperiod.Name = "ad_jobcompletionperiod"
        Me.ad_jobcompletionperiod.ReadOnly = True
        Me.ad_jobcompletionperiod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobcompletionperiod.Width = 30
        '
        'ad_compratio
        '
        Me.ad_compratio.DataPropertyName = "ad_compratio"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "0.00"
        Me.ad_compratio.DefaultCellStyle = DataGridViewCellStyle23
        Me.ad_compratio.HeaderText = "Ratio"
        Me.ad_compratio.Name = "ad_compratio"
        Me.ad_compratio.ReadOnly = True
        Me.ad_compratio.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_compratio.Width = 50
        '
        'ad_npp
        '
        Me.ad_npp.DataPropertyName = "ad_npp"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_npp.DefaultCellStyle = DataGridViewCellStyle24
        Me.ad_npp.HeaderText = "Periods run"
        Me.ad_npp.Name = "ad_npp"
        Me.ad_npp.ReadOnly = True
        Me.ad_npp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_npp.Width = 50
        '
        'ad_cumulcost
        '
        Me.ad_cumulcost.DataPropertyName = "ad_cumulcost"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "###,##0"
        Me.ad_cumulcost.DefaultCellStyle = DataGridViewCellStyle25
        Me.ad_cumulcost.HeaderText = "Cost incurred"
        Me.ad_cumulcost.Name = "ad_cumulcost"
        Me.ad_cumulcost.ReadOnly = True
        Me.ad_cumulcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_cumulcost.Width = 75
        '
        'ad_cumulprofit
        '
        Me.ad_cumulprofit.DataPropertyName = "ad_cumulprofit"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "###,##0"
        Me.ad_cumulprofit.DefaultCellStyle = DataGridViewCellStyle26
        Me.ad_cumulprofit.HeaderText = "Profit made"
        Me.ad_cumulprofit.Name = "ad_cumulprofit"
        Me.ad_cumulprofit.ReadOnly = True
        Me.ad_cumulprofit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_cumulprofit.Width = 75
        '
        'ad_cumulprofitpercost
        '
        Me.ad_cumulprofitpercost.DataPropertyName = "ad_cumulprofitpercost"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "##0.0 \%"
        Me.ad_cumulprofitpercost.DefaultCellStyle = DataGridViewCellStyle27
        Me.ad_cumulprofitpercost.HeaderText = "Profit % of cost"
        Me.ad_cumulprofitpercost.Name = "ad_cumulprofitpercost"
        Me.ad_cumulprofitpercost.ReadOnly = True
        Me.ad_cumulprofitpercost.Width = 60
        '
        'Pan_Jw_Rcd
        '
        Me.Pan_Jw_Rcd.Controls.Add(Me.Label8)
        Me.Pan_Jw_Rcd.Controls.Add(Me.Label9)
        Me.Pan_Jw_Rcd.Controls.Add(Me.Label10)
        Me.Pan_Jw_Rcd.Controls.Add(Me.Label11)
        Me.Pan_Jw_Rcd.Controls.Add(Me.Label12)
        Me.Pan_Jw_Rcd.Controls.Add(Me.DGV_Jw_Rcd)
        Me.Pan_Jw_Rcd.Location = New System.Drawing.Point(0, 57)
        Me.Pan_Jw_Rcd.Name = "Pan_Jw_Rcd"
        Me.Pan_Jw_Rcd.Size = New System.Drawing.Size(982, 560)
        Me.Pan_Jw_Rcd.TabIndex = 304
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(719, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 15)
        Me.Label8.TabIndex = 158
        Me.Label8.Text = "Delays"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(644, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 15)
        Me.Label9.TabIndex = 157
        Me.Label9.Text = "Status"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(589, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 15)
        Me.Label10.TabIndex = 156
        Me.Label10.Text = "Bid"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(259, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(329, 15)
        Me.Label11.TabIndex = 155
        Me.Label11.Text = "Risk details"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(3, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(255, 15)
        Me.Label12.TabIndex = 154
        Me.Label12.Text = "Job details"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Jw_Rcd
        '
        Me.DGV_Jw_Rcd.AllowUserToAddRows = False
        Me.DGV_Jw_Rcd.AllowUserToDeleteRows = False
        Me.DGV_Jw_Rcd.AllowUserToResizeColumns = False
        Me.DGV_Jw_Rcd.AllowUserToResizeRows = False
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Jw_Rcd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DGV_Jw_Rcd.AutoGenerateColumns = False
        Me.DGV_Jw_Rcd.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Jw_Rcd.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Jw_Rcd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.DGV_Jw_Rcd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Jw_Rcd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_disp_d, Me.tji_statusdesc_d, Me.cou_id_d, Me.joo_bimmodelused_d, Me.joo_sectshort_d, Me.joor_desc_d, Me.joor_likelihooddesc_d, Me.joor_impactcost_d, Me.tdr_contingency_d, Me.ad_riskstruck_d, Me.tojr_per_disp_d, Me.tojr_affinvonjobdelay, Me.tojr_adjjobdelay})
        Me.DGV_Jw_Rcd.DataSource = Me.BindingSource_Jw_Rcd
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Jw_Rcd.DefaultCellStyle = DataGridViewCellStyle30
        Me.DGV_Jw_Rcd.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Jw_Rcd.Location = New System.Drawing.Point(3, 18)
        Me.DGV_Jw_Rcd.MultiSelect = False
        Me.DGV_Jw_Rcd.Name = "DGV_Jw_Rcd"
        Me.DGV_Jw_Rcd.ReadOnly = True
        Me.DGV_Jw_Rcd.RowHeadersVisible = False
        Me.DGV_Jw_Rcd.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Jw_Rcd.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Jw_Rcd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Jw_Rcd.Size = New System.Drawing.Size(876, 533)
        Me.DGV_Jw_Rcd.TabIndex = 153
        '
        'joo_jobnum_disp_d
        '
        Me.joo_jobnum_disp_d.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp_d.DefaultCellStyle = DataGridViewCellStyle31
        Me.joo_jobnum_disp_d.HeaderText = "Job"
        Me.joo_jobnum_disp_d.Name = "joo_jobnum_disp_d"
        Me.joo_jobnum_disp_d.ReadOnly = True
        Me.joo_jobnum_disp_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp_d.Width = 30
        '
        'tji_statusdesc_d
        '
        Me.tji_statusdesc_d.DataPropertyName = "tji_statusdesc"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tji_statusdesc_d.DefaultCellStyle = DataGridViewCellStyle32
        Me.tji_statusdesc_d.HeaderText = "Status"
        Me.tji_statusdesc_d.Name = "tji_statusdesc_d"
        Me.tji_statusdesc_d.ReadOnly = True
        Me.tji_statusdesc_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_statusdesc_d.Width = 120
        '
        'cou_id_d
        '
        Me.cou_id_d.DataPropertyName = "cou_id"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_d.DefaultCellStyle = DataGridViewCellStyle33
        Me.cou_id_d.HeaderText = "In"
        Me.cou_id_d.Name = "cou_id_d"
        Me.cou_id_d.ReadOnly = True
        Me.cou_id_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_d.Width = 35
        '
        'joo_bimmodelused_d
        '
        Me.joo_bimmodelused_d.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused_d.DefaultCellStyle = DataGridViewCellStyle34
        Me.joo_bimmodelused_d.HeaderText = "BIM"
        Me.joo_bimmodelused_d.Name = "joo_bimmodelused_d"
        Me.joo_bimmodelused_d.ReadOnly = True
        Me.joo_bimmodelused_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused_d.Width = 35
        '
        'joo_sectshort_d
        '
        Me.joo_sectshort_d.DataPropertyName = "joo_sectshort"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sectshort_d.DefaultCellStyle = DataGridViewCellStyle35
        Me.joo_sectshort_d.HeaderText = "Sec"
        Me.joo_sectshort_d.Name = "joo_sectshort_d"
        Me.joo_sectshort_d.ReadOnly = True
        Me.joo_sectshort_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectshort_d.Width = 35
        '
        'joor_desc_d
        '
        Me.joor_desc_d.DataPropertyName = "joor_desc"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joor_desc_d.DefaultCellStyle = DataGridViewCellStyle36
        Me.joor_desc_d.HeaderText = "Risk description"
        Me.joor_desc_d.Name = "joor_desc_d"
        Me.joor_desc_d.ReadOnly = True
        Me.joor_desc_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_desc_d.Width = 220
        '
        'joor_likelihooddesc_d
        '
        Me.joor_likelihooddesc_d.DataPropertyName = "joor_likelihooddesc"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joor_likelihooddesc_d.DefaultCellStyle = DataGridViewCellStyle37
        Me.joor_likelihooddesc_d.HeaderText = "Chance occurs"
        Me.joor_likelihooddesc_d.Name = "joor_likelihooddesc_d"
        Me.joor_likelihooddesc_d.ReadOnly = True
        Me.joor_likelihooddesc_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_likelihooddesc_d.Width = 55
        '
        'joor_impactcost_d
        '
        Me.joor_impactcost_d.DataPropertyName = "joor_impactcost"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.joor_impactcost_d.DefaultCellStyle = DataGridViewCellStyle38
        Me.joor_impactcost_d.HeaderText = "Impact cost"
        Me.joor_impactcost_d.Name = "joor_impactcost_d"
        Me.joor_impactcost_d.ReadOnly = True
        Me.joor_impactcost_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_impactcost_d.Width = 55
        '
        'tdr_contingency_d
        '
        Me.tdr_contingency_d.DataPropertyName = "tdr_contingency"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdr_contingency_d.DefaultCellStyle = DataGridViewCellStyle39
        Me.tdr_contingency_d.HeaderText = "Contin in bid"
        Me.tdr_contingency_d.Name = "tdr_contingency_d"
        Me.tdr_contingency_d.ReadOnly = True
        Me.tdr_contingency_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdr_contingency_d.Width = 55
        '
        'ad_riskstruck_d
        '
        Me.ad_riskstruck_d.DataPropertyName = "ad_riskstruck"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_riskstruck_d.DefaultCellStyle = DataGridViewCellStyle40
        Me.ad_riskstruck_d.HeaderText = "Struck"
        Me.ad_riskstruck_d.Name = "ad_riskstruck_d"
        Me.ad_riskstruck_d.ReadOnly = True
        Me.ad_riskstruck_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_riskstruck_d.Width = 45
        '
        'tojr_per_disp_d
        '
        Me.tojr_per_disp_d.DataPropertyName = "tojr_per_disp"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tojr_per_disp_d.DefaultCellStyle = DataGridViewCellStyle41
        Me.tojr_per_disp_d.HeaderText = "In per"
        Me.tojr_per_disp_d.Name = "tojr_per_disp_d"
        Me.tojr_per_disp_d.ReadOnly = True
        Me.tojr_per_disp_d.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_per_disp_d.Width = 30
        '
        'tojr_affinvonjobdelay
        '
        Me.tojr_affinvonjobdelay.DataPropertyName = "tojr_affinvonjobdelay"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affinvonjobdelay.DefaultCellStyle = DataGridViewCellStyle42
        Me.tojr_affinvonjobdelay.HeaderText = "Affect of invest"
        Me.tojr_affinvonjobdelay.Name = "tojr_affinvonjobdelay"
        Me.tojr_affinvonjobdelay.ReadOnly = True
        Me.tojr_affinvonjobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affinvonjobdelay.Width = 70
        '
        'tojr_adjjobdelay
        '
        Me.tojr_adjjobdelay.DataPropertyName = "tojr_adjjobdelay"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_adjjobdelay.DefaultCellStyle = DataGridViewCellStyle43
        Me.tojr_adjjobdelay.HeaderText = "Actual labour reduction"
        Me.tojr_adjjobdelay.Name = "tojr_adjjobdelay"
        Me.tojr_adjjobdelay.ReadOnly = True
        Me.tojr_adjjobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_adjjobdelay.Width = 70
        '
        'Pan_Jw_ra
        '
        Me.Pan_Jw_ra.Controls.Add(Me.DGV_Jw_Ret)
        Me.Pan_Jw_ra.Location = New System.Drawing.Point(0, 57)
        Me.Pan_Jw_ra.Name = "Pan_Jw_ra"
        Me.Pan_Jw_ra.Size = New System.Drawing.Size(982, 560)
        Me.Pan_Jw_ra.TabIndex = 305
        '
        'DGV_Jw_Ret
        '
        Me.DGV_Jw_Ret.AllowUserToAddRows = False
        Me.DGV_Jw_Ret.AllowUserToDeleteRows = False
        Me.DGV_Jw_Ret.AllowUserToResizeColumns = False
        Me.DGV_Jw_Ret.AllowUserToResizeRows = False
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Jw_Ret.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle44
        Me.DGV_Jw_Ret.AutoGenerateColumns = False
        Me.DGV_Jw_Ret.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Jw_Ret.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Jw_Ret.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.DGV_Jw_Ret.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Jw_Ret.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_disp_ret, Me.cou_name_ret, Me.joo_sectdesc_ret, Me.cli_name_ret, Me.ad_completed, Me.ad_per_disp, Me.ad_meaval, Me.ad_cliret, Me.ad_retheld, Me.ad_retrepaid})
        Me.DGV_Jw_Ret.DataSource = Me.BindingSource_Jw_Ret
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Jw_Ret.DefaultCellStyle = DataGridViewCellStyle46
        Me.DGV_Jw_Ret.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Jw_Ret.Location = New System.Drawing.Point(0, 16)
        Me.DGV_Jw_Ret.MultiSelect = False
        Me.DGV_Jw_Ret.Name = "DGV_Jw_Ret"
        Me.DGV_Jw_Ret.ReadOnly = True
        Me.DGV_Jw_Ret.RowHeadersVisible = False
        Me.DGV_Jw_Ret.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Jw_Ret.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Jw_Ret.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Jw_Ret.Size = New System.Drawing.Size(917, 553)
        Me.DGV_Jw_Ret.TabIndex = 5
        '
        'joo_jobnum_disp_ret
        '
        Me.joo_jobnum_disp_ret.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp_ret.DefaultCellStyle = DataGridViewCellStyle47
        Me.joo_jobnum_disp_ret.HeaderText = "Job"
        Me.joo_jobnum_disp_ret.Name = "joo_jobnum_disp_ret"
        Me.joo_jobnum_disp_ret.ReadOnly = True
        Me.joo_jobnum_disp_ret.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp_ret.Width = 30
        '
        'cou_name_ret
        '
        Me.cou_name_ret.DataPropertyName = "cou_name"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name_ret.DefaultCellStyle = DataGridViewCellStyle48
        Me.cou_name_ret.HeaderText = "Country"
        Me.cou_name_ret.Name = "cou_name_ret"
        Me.cou_name_ret.ReadOnly = True
        Me.cou_name_ret.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name_ret.Width = 130
        '
        'joo_sectdesc_ret
        '
        Me.joo_sectdesc_ret.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc_ret.DefaultCellStyle = DataGridViewCellStyle49
        Me.joo_sectdesc_ret.HeaderText = "Sector"
        Me.joo_sectdesc_ret.Name = "joo_sectdesc_ret"
        Me.joo_sectdesc_ret.ReadOnly = True
        Me.joo_sectdesc_ret.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc_ret.Width = 140
        '
        'cli_name_ret
        '
        Me.cli_name_ret.DataPropertyName = "cli_name"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name_ret.DefaultCellStyle = DataGridViewCellStyle50
        Me.cli_name_ret.HeaderText = "Client"
        Me.cli_name_ret.Name = "cli_name_ret"
        Me.cli_name_ret.ReadOnly = True
        Me.cli_name_ret.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name_ret.Width = 190
        '
        'ad_completed
        '
        Me.ad_completed.DataPropertyName = "ad_completed"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_completed.DefaultCellStyle = DataGridViewCellStyle51
        Me.ad_completed.HeaderText = "Completed"
        Me.ad_completed.Name = "ad_completed"
        Me.ad_completed.ReadOnly = True
        Me.ad_completed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_completed.Width = 75
        '
        'ad_per_disp
        '
        Me.ad_per_disp.DataPropertyName = "ad_per_disp"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_per_disp.DefaultCellStyle = DataGridViewCellStyle52
        Me.ad_per_disp.HeaderText = "Period"
        Me.ad_per_disp.Name = "ad_per_disp"
        Me.ad_per_disp.ReadOnly = True
        Me.ad_per_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_per_disp.Width = 50
        '
        'ad_meaval
        '
        Me.ad_meaval.DataPropertyName = "ad_meaval"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_meaval.DefaultCellStyle = DataGridViewCellStyle53
        Me.ad_meaval.HeaderText = "Measured value"
        Me.ad_meaval.Name = "ad_meaval"
        Me.ad_meaval.ReadOnly = True
        Me.ad_meaval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_meaval.Width = 75
        '
        'ad_cliret
        '
        Me.ad_cliret.DataPropertyName = "ad_cliret"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_cliret.DefaultCellStyle = DataGridViewCellStyle54
        Me.ad_cliret.HeaderText = "Client retention"
        Me.ad_cliret.Name = "ad_cliret"
        Me.ad_cliret.ReadOnly = True
        Me.ad_cliret.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_cliret.Width = 70
        '
        'ad_retheld
        '
        Me.ad_retheld.DataPropertyName = "ad_retheld"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_retheld.DefaultCellStyle = DataGridViewCellStyle55
        Me.ad_retheld.HeaderText = "Retention held"
        Me.ad_retheld.Name = "ad_retheld"
        Me.ad_retheld.ReadOnly = True
        Me.ad_retheld.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_retheld.Width = 70
        '
        'ad_retrepaid
        '
        Me.ad_retrepaid.DataPropertyName = "ad_retrepaid"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_retrepaid.DefaultCellStyle = DataGridViewCellStyle56
        Me.ad_retrepaid.HeaderText = "Retention repaid"
        Me.ad_retrepaid.Name = "ad_retrepaid"
        Me.ad_retrepaid.ReadOnly = True
        Me.ad_retrepaid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_retrepaid.Width = 70
        '
        'Pan_Jw_Rac
        '
        Me.Pan_Jw_Rac.Controls.Add(Me.Label13)
        Me.Pan_Jw_Rac.Controls.Add(Me.Label14)
        Me.Pan_Jw_Rac.Controls.Add(Me.Label15)
        Me.Pan_Jw_Rac.Controls.Add(Me.Label16)
        Me.Pan_Jw_Rac.Controls.Add(Me.Label17)
        Me.Pan_Jw_Rac.Controls.Add(Me.Label42)
        Me.Pan_Jw_Rac.Controls.Add(Me.Dgv_Jw_Rac)
        Me.Pan_Jw_Rac.Location = New System.Drawing.Point(0, 57)
        Me.Pan_Jw_Rac.Name = "Pan_Jw_Rac"
        Me.Pan_Jw_Rac.Size = New System.Drawing.Size(982, 560)
        Me.Pan_Jw_Rac.TabIndex = 306
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(854, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 15)
        Me.Label13.TabIndex = 134
        Me.Label13.Text = "Adjusted cost"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(634, 1)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(218, 15)
        Me.Label14.TabIndex = 133
        Me.Label14.Text = "Mitigation adjustments"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(574, 1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 15)
        Me.Label15.TabIndex = 132
        Me.Label15.Text = "Status"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(519, 1)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 15)
        Me.Label16.TabIndex = 131
        Me.Label16.Text = "Bid"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(258, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(260, 15)
        Me.Label17.TabIndex = 130
        Me.Label17.Text = "Risk details"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(2, 1)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(255, 15)
        Me.Label42.TabIndex = 129
        Me.Label42.Text = "Job details"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Jw_Rac
        '
        Me.Dgv_Jw_Rac.AllowUserToAddRows = False
        Me.Dgv_Jw_Rac.AllowUserToDeleteRows = False
        Me.Dgv_Jw_Rac.AllowUserToResizeColumns = False
        Me.Dgv_Jw_Rac.AllowUserToResizeRows = False
        Me.Dgv_Jw_Rac.AutoGenerateColumns = False
        Me.Dgv_Jw_Rac.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Jw_Rac.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Jw_Rac.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle57
        Me.Dgv_Jw_Rac.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Jw_Rac.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_disp_c, Me.tji_statusdesc_c, Me.cou_id_c, Me.joo_bimmodelused_c, Me.joo_sectshort_c, Me.joor_desc_c, Me.joor_likelihooddesc_c, Me.joor_impactcost_c, Me.tdr_contingency_c, Me.ad_riskstruck_c, Me.tojr_per_disp_c, Me.tojr_affinvonriskcost, Me.tojr_affqhseonriskcost, Me.tojr_affprjmanonriskcost, Me.tojr_affbimonriskcost, Me.tojr_adjriskcost, Me.ad_adjriskcostpercont})
        Me.Dgv_Jw_Rac.DataSource = Me.BindingSource_Jw_Rac
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Jw_Rac.DefaultCellStyle = DataGridViewCellStyle58
        Me.Dgv_Jw_Rac.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Jw_Rac.Location = New System.Drawing.Point(2, 17)
        Me.Dgv_Jw_Rac.MultiSelect = False
        Me.Dgv_Jw_Rac.Name = "Dgv_Jw_Rac"
        Me.Dgv_Jw_Rac.ReadOnly = True
        Me.Dgv_Jw_Rac.RowHeadersVisible = False
        Me.Dgv_Jw_Rac.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Jw_Rac.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Jw_Rac.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Jw_Rac.Size = New System.Drawing.Size(975, 534)
        Me.Dgv_Jw_Rac.TabIndex = 128
        '
        'joo_jobnum_disp_c
        '
        Me.joo_jobnum_disp_c.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp_c.DefaultCellStyle = DataGridViewCellStyle59
        Me.joo_jobnum_disp_c.HeaderText = "Job"
        Me.joo_jobnum_disp_c.Name = "joo_jobnum_disp_c"
        Me.joo_jobnum_disp_c.ReadOnly = True
        Me.joo_jobnum_disp_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp_c.Width = 30
        '
        'tji_statusdesc_c
        '
        Me.tji_statusdesc_c.DataPropertyName = "tji_statusdesc"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tji_statusdesc_c.DefaultCellStyle = DataGridViewCellStyle60
        Me.tji_statusdesc_c.HeaderText = "Status"
        Me.tji_statusdesc_c.Name = "tji_statusdesc_c"
        Me.tji_statusdesc_c.ReadOnly = True
        Me.tji_statusdesc_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_statusdesc_c.Width = 120
        '
        'cou_id_c
        '
        Me.cou_id_c.DataPropertyName = "cou_id"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_c.DefaultCellStyle = DataGridViewCellStyle61
        Me.cou_id_c.HeaderText = "In"
        Me.cou_id_c.Name = "cou_id_c"
        Me.cou_id_c.ReadOnly = True
        Me.cou_id_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_c.Width = 35
        '
        'joo_bimmodelused_c
        '
        Me.joo_bimmodelused_c.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused_c.DefaultCellStyle = DataGridViewCellStyle62
        Me.joo_bimmodelused_c.HeaderText = "BIM"
        Me.joo_bimmodelused_c.Name = "joo_bimmodelused_c"
        Me.joo_bimmodelused_c.ReadOnly = True
        Me.joo_bimmodelused_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused_c.Width = 35
        '
        'joo_sectshort_c
        '
        Me.joo_sectshort_c.DataPropertyName = "joo_sectshort"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sectshort_c.DefaultCellStyle = DataGridViewCellStyle63
        Me.joo_sectshort_c.HeaderText = "Sec"
        Me.joo_sectshort_c.Name = "joo_sectshort_c"
        Me.joo_sectshort_c.ReadOnly = True
        Me.joo_sectshort_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectshort_c.Width = 35
        '
        'joor_desc_c
        '
        Me.joor_desc_c.DataPropertyName = "joor_desc"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.joor_desc_c.DefaultCellStyle = DataGridViewCellStyle64
        Me.joor_desc_c.HeaderText = "Risk description"
        Me.joor_desc_c.Name = "joor_desc_c"
        Me.joor_desc_c.ReadOnly = True
        Me.joor_desc_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_desc_c.Width = 150
        '
        'joor_likelihooddesc_c
        '
        Me.joor_likelihooddesc_c.DataPropertyName = "joor_likelihooddesc"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joor_likelihooddesc_c.DefaultCellStyle = DataGridViewCellStyle65
        Me.joor_likelihooddesc_c.HeaderText = "Chance occurs"
        Me.joor_likelihooddesc_c.Name = "joor_likelihooddesc_c"
        Me.joor_likelihooddesc_c.ReadOnly = True
        Me.joor_likelihooddesc_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_likelihooddesc_c.Width = 55
        '
        'joor_impactcost_c
        '
        Me.joor_impactcost_c.DataPropertyName = "joor_impactcost"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.joor_impactcost_c.DefaultCellStyle = DataGridViewCellStyle66
        Me.joor_impactcost_c.HeaderText = "Impact cost"
        Me.joor_impactcost_c.Name = "joor_impactcost_c"
        Me.joor_impactcost_c.ReadOnly = True
        Me.joor_impactcost_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_impactcost_c.Width = 55
        '
        'tdr_contingency_c
        '
        Me.tdr_contingency_c.DataPropertyName = "tdr_contingency"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdr_contingency_c.DefaultCellStyle = DataGridViewCellStyle67
        Me.tdr_contingency_c.HeaderText = "Contin in bid"
        Me.tdr_contingency_c.Name = "tdr_contingency_c"
        Me.tdr_contingency_c.ReadOnly = True
        Me.tdr_contingency_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdr_contingency_c.Width = 55
        '
        'ad_riskstruck_c
        '
        Me.ad_riskstruck_c.DataPropertyName = "ad_riskstruck"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_riskstruck_c.DefaultCellStyle = DataGridViewCellStyle68
        Me.ad_riskstruck_c.HeaderText = "Hit"
        Me.ad_riskstruck_c.Name = "ad_riskstruck_c"
        Me.ad_riskstruck_c.ReadOnly = True
        Me.ad_riskstruck_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_riskstruck_c.Width = 30
        '
        'tojr_per_disp_c
        '
        Me.tojr_per_disp_c.DataPropertyName = "tojr_per_disp"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tojr_per_disp_c.DefaultCellStyle = DataGridViewCellStyle69
        Me.tojr_per_disp_c.HeaderText = "In per"
        Me.tojr_per_disp_c.Name = "tojr_per_disp_c"
        Me.tojr_per_disp_c.ReadOnly = True
        Me.tojr_per_disp_c.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_per_disp_c.Width = 30
        '
        'tojr_affinvonriskcost
        '
        Me.tojr_affinvonriskcost.DataPropertyName = "tojr_affinvonriskcost"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affinvonriskcost.DefaultCellStyle = DataGridViewCellStyle70
        Me.tojr_affinvonriskcost.HeaderText = "Invest"
        Me.tojr_affinvonriskcost.Name = "tojr_affinvonriskcost"
        Me.tojr_affinvonriskcost.ReadOnly = True
        Me.tojr_affinvonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affinvonriskcost.Width = 55
        '
        'tojr_affqhseonriskcost
        '
        Me.tojr_affqhseonriskcost.DataPropertyName = "tojr_affqhseonriskcost"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affqhseonriskcost.DefaultCellStyle = DataGridViewCellStyle71
        Me.tojr_affqhseonriskcost.HeaderText = "QHSE staff"
        Me.tojr_affqhseonriskcost.Name = "tojr_affqhseonriskcost"
        Me.tojr_affqhseonriskcost.ReadOnly = True
        Me.tojr_affqhseonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affqhseonriskcost.Width = 55
        '
        'tojr_affprjmanonriskcost
        '
        Me.tojr_affprjmanonriskcost.DataPropertyName = "tojr_affprjmanonriskcost"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affprjmanonriskcost.DefaultCellStyle = DataGridViewCellStyle72
        Me.tojr_affprjmanonriskcost.HeaderText = "Project mgr"
        Me.tojr_affprjmanonriskcost.Name = "tojr_affprjmanonriskcost"
        Me.tojr_affprjmanonriskcost.ReadOnly = True
        Me.tojr_affprjmanonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affprjmanonriskcost.Width = 55
        '
        'tojr_affbimonriskcost
        '
        Me.tojr_affbimonriskcost.DataPropertyName = "tojr_affbimonriskcost"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_affbimonriskcost.DefaultCellStyle = DataGridViewCellStyle73
        Me.tojr_affbimonriskcost.HeaderText = "BIM model"
        Me.tojr_affbimonriskcost.Name = "tojr_affbimonriskcost"
        Me.tojr_affbimonriskcost.ReadOnly = True
        Me.tojr_affbimonriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_affbimonriskcost.Width = 55
        '
        'tojr_adjriskcost
        '
        Me.tojr_adjriskcost.DataPropertyName = "tojr_adjriskcost"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tojr_adjriskcost.DefaultCellStyle = DataGridViewCellStyle74
        Me.tojr_adjriskcost.HeaderText = "Adjust cost"
        Me.tojr_adjriskcost.Name = "tojr_adjriskcost"
        Me.tojr_adjriskcost.ReadOnly = True
        Me.tojr_adjriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tojr_adjriskcost.Width = 55
        '
        'ad_adjriskcostpercont
        '
        Me.ad_adjriskcostpercont.DataPropertyName = "ad_adjriskcostpercont"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_adjriskcostpercont.DefaultCellStyle = DataGridViewCellStyle75
        Me.ad_adjriskcostpercont.HeaderText = "% of contin"
        Me.ad_adjriskcostpercont.Name = "ad_adjriskcostpercont"
        Me.ad_adjriskcostpercont.ReadOnly = True
        Me.ad_adjriskcostpercont.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_adjriskcostpercont.Width = 52
        '
        'EiFrmTemAnaJobPerf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(994, 675)
        Me.Controls.Add(Me.lbl_choice_jw)
        Me.Controls.Add(Me.lbl_choice_aji)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Pan_Jw)
        Me.Controls.Add(Me.Pan_Aji)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaJobPerf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Job performance"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Pan_Aji.ResumeLayout(False)
        CType(Me.DGV_Aji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Aji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Jw.ResumeLayout(False)
        CType(Me.BindingSource_Jw_Rcd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Jw_Rac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Jw_Ret, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Jp_Ki.ResumeLayout(False)
        Me.Pan_Jp_Ki.PerformLayout()
        CType(Me.BindingSource_Jw_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Jw_Sum.ResumeLayout(False)
        CType(Me.Dgv_Jw_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Jw_Rcd.ResumeLayout(False)
        CType(Me.DGV_Jw_Rcd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Jw_ra.ResumeLayout(False)
        CType(Me.DGV_Jw_Ret, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Jw_Rac.ResumeLayout(False)
        CType(Me.Dgv_Jw_Rac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
