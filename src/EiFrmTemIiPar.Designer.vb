Partial Class EiFrmTemIiPar
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemIiPar))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.BindingSource_Ovh = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Lvl = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Sec = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_job = New System.Windows.Forms.Label()
        Me.lbl_choice_fin = New System.Windows.Forms.Label()
        Me.lbl_choice_ovh = New System.Windows.Forms.Label()
        Me.lbl_choice_pro = New System.Windows.Forms.Label()
        Me.FinancePanel = New System.Windows.Forms.Panel()
        Me.lbltii_corptaxrate = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lbltii_eprcost = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lbltii_bustpaidback = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lbltii_invjobdelayred = New System.Windows.Forms.Label()
        Me.label31 = New System.Windows.Forms.Label()
        Me.lbltii_invrskcostred = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lbltii_invbldcostred = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbltii_invminobtainben = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lbltii_invmaxinc = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lbltii_maxnuminvest = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbltii_capalw = New System.Windows.Forms.Label()
        Me.lbltii_capbsedeprate = New System.Windows.Forms.Label()
        Me.lbltii_capbseliq = New System.Windows.Forms.Label()
        Me.lbltii_maxinccapbse = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbltii_overdraftlimit = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbltii_bankoverdraftrate = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbltii_bankcreditrate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProductionPanel = New System.Windows.Forms.Panel()
        Me.lbltii_proccost = New System.Windows.Forms.Label()
        Me.lbltii_maxnumongoingjobs = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.DGV_Results_Risk = New System.Windows.Forms.DataGridView()
        Me.LevelRiskDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tii_lvlrskchanceoccurring = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaxForwardWorkingCapitalMultiplierLabel = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.OverheadPanel = New System.Windows.Forms.Panel()
        Me.DGV_Results_Ovh = New System.Windows.Forms.DataGridView()
        Me.OverheadDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tii_ohcompsalary = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tii_ohcomprecruittraincost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tii_ohcomppayoffcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tii_ohcompaddnumempper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tii_ohagensalary = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.OverheadMaxSecondaryChargeLabel = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Pan_Job = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.DGV_Results_Ol = New System.Windows.Forms.DataGridView()
        Me.tii_secdesc_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tii_secmaxefflaboverman = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_By_Client = New System.Windows.Forms.Button()
        Me.Btn_By_Country = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lbltii_costinefflabonsite = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lbltii_costidlelabpool = New System.Windows.Forms.Label()
        Me.LabPoolOutputLabel = New System.Windows.Forms.Label()
        Me.lbltii_ownlabtrainingcost = New System.Windows.Forms.Label()
        Me.lbltii_newrecruitlimit = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lbltii_ohcompreloccost = New System.Windows.Forms.Label()
        Me.lbltii_ohcomppayoffcost = New System.Windows.Forms.Label()
        Me.lbltii_ohcomprecruittraincost = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.Pan_Legend = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbljoo_estdesfee = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        CType(Me.BindingSource_Ovh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Lvl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Sec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FinancePanel.SuspendLayout()
        Me.ProductionPanel.SuspendLayout()
        CType(Me.DGV_Results_Risk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OverheadPanel.SuspendLayout()
        CType(Me.DGV_Results_Ovh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Job.SuspendLayout()
        CType(Me.DGV_Results_Ol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Legend.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingSource_Ovh
        '
        Me.BindingSource_Ovh.AllowNew = False
        Me.BindingSource_Ovh.Sort = ""
        '
        'BindingSource_Lvl
        '
        Me.BindingSource_Lvl.AllowNew = False
        Me.BindingSource_Lvl.Sort = ""
        '
        'BindingSource_Sec
        '
        Me.BindingSource_Sec.AllowNew = False
        Me.BindingSource_Sec.Sort = ""
        '
        'lbl_choice_job
        '
        Me.lbl_choice_job.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_job.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_job.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_job.Location = New System.Drawing.Point(505, 9)
        Me.lbl_choice_job.Name = "lbl_choice_job"
        Me.lbl_choice_job.Size = New System.Drawing.Size(160, 18)
        Me.lbl_choice_job.TabIndex = 6
        Me.lbl_choice_job.Text = "JOB PROGRESSION"
        Me.lbl_choice_job.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_choice_fin
        '
        Me.lbl_choice_fin.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_fin.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_fin.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_fin.Location = New System.Drawing.Point(5, 9)
        Me.lbl_choice_fin.Name = "lbl_choice_fin"
        Me.lbl_choice_fin.Size = New System.Drawing.Size(160, 18)
        Me.lbl_choice_fin.TabIndex = 0
        Me.lbl_choice_fin.Text = "FINANCE"
        Me.lbl_choice_fin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_fin.UseMnemonic = False
        '
        'lbl_choice_ovh
        '
        Me.lbl_choice_ovh.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_ovh.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_ovh.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_ovh.Location = New System.Drawing.Point(173, 9)
        Me.lbl_choice_ovh.Name = "lbl_choice_ovh"
        Me.lbl_choice_ovh.Size = New System.Drawing.Size(160, 18)
        Me.lbl_choice_ovh.TabIndex = 2
        Me.lbl_choice_ovh.Text = "OVERHEADS"
        Me.lbl_choice_ovh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_ovh.UseMnemonic = False
        '
        'lbl_choice_pro
        '
        Me.lbl_choice_pro.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_pro.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_pro.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_pro.Location = New System.Drawing.Point(339, 9)
        Me.lbl_choice_pro.Name = "lbl_choice_pro"
        Me.lbl_choice_pro.Size = New System.Drawing.Size(160, 18)
        Me.lbl_choice_pro.TabIndex = 4
        Me.lbl_choice_pro.Text = "PROCUREMENT"
        Me.lbl_choice_pro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_pro.UseMnemonic = False
        '
        'FinancePanel
        '
        Me.FinancePanel.Controls.Add(Me.lbltii_corptaxrate)
        Me.FinancePanel.Controls.Add(Me.Label38)
        Me.FinancePanel.Controls.Add(Me.Label36)
        Me.FinancePanel.Controls.Add(Me.lbltii_eprcost)
        Me.FinancePanel.Controls.Add(Me.Label35)
        Me.FinancePanel.Controls.Add(Me.Label34)
        Me.FinancePanel.Controls.Add(Me.Label33)
        Me.FinancePanel.Controls.Add(Me.lbltii_bustpaidback)
        Me.FinancePanel.Controls.Add(Me.Label32)
        Me.FinancePanel.Controls.Add(Me.lbltii_invjobdelayred)
        Me.FinancePanel.Controls.Add(Me.label31)
        Me.FinancePanel.Controls.Add(Me.lbltii_invrskcostred)
        Me.FinancePanel.Controls.Add(Me.Label30)
        Me.FinancePanel.Controls.Add(Me.lbltii_invbldcostred)
        Me.FinancePanel.Controls.Add(Me.Label29)
        Me.FinancePanel.Controls.Add(Me.Label28)
        Me.FinancePanel.Controls.Add(Me.lbltii_invminobtainben)
        Me.FinancePanel.Controls.Add(Me.Label26)
        Me.FinancePanel.Controls.Add(Me.Label27)
        Me.FinancePanel.Controls.Add(Me.lbltii_invmaxinc)
        Me.FinancePanel.Controls.Add(Me.Label25)
        Me.FinancePanel.Controls.Add(Me.Label24)
        Me.FinancePanel.Controls.Add(Me.lbltii_maxnuminvest)
        Me.FinancePanel.Controls.Add(Me.Label23)
        Me.FinancePanel.Controls.Add(Me.Label22)
        Me.FinancePanel.Controls.Add(Me.Label21)
        Me.FinancePanel.Controls.Add(Me.Label20)
        Me.FinancePanel.Controls.Add(Me.Label19)
        Me.FinancePanel.Controls.Add(Me.lbltii_capalw)
        Me.FinancePanel.Controls.Add(Me.lbltii_capbsedeprate)
        Me.FinancePanel.Controls.Add(Me.lbltii_capbseliq)
        Me.FinancePanel.Controls.Add(Me.lbltii_maxinccapbse)
        Me.FinancePanel.Controls.Add(Me.Label18)
        Me.FinancePanel.Controls.Add(Me.Label17)
        Me.FinancePanel.Controls.Add(Me.Label16)
        Me.FinancePanel.Controls.Add(Me.Label15)
        Me.FinancePanel.Controls.Add(Me.Label14)
        Me.FinancePanel.Controls.Add(Me.Label13)
        Me.FinancePanel.Controls.Add(Me.Label12)
        Me.FinancePanel.Controls.Add(Me.Label10)
        Me.FinancePanel.Controls.Add(Me.Label9)
        Me.FinancePanel.Controls.Add(Me.lbltii_overdraftlimit)
        Me.FinancePanel.Controls.Add(Me.Label6)
        Me.FinancePanel.Controls.Add(Me.lbltii_bankoverdraftrate)
        Me.FinancePanel.Controls.Add(Me.Label7)
        Me.FinancePanel.Controls.Add(Me.Label8)
        Me.FinancePanel.Controls.Add(Me.lbltii_bankcreditrate)
        Me.FinancePanel.Controls.Add(Me.Label2)
        Me.FinancePanel.Controls.Add(Me.Label11)
        Me.FinancePanel.Controls.Add(Me.Label1)
        Me.FinancePanel.Location = New System.Drawing.Point(5, 35)
        Me.FinancePanel.Name = "FinancePanel"
        Me.FinancePanel.Size = New System.Drawing.Size(961, 514)
        Me.FinancePanel.TabIndex = 138
        '
        'lbltii_corptaxrate
        '
        Me.lbltii_corptaxrate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_corptaxrate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_corptaxrate.ForeColor = System.Drawing.Color.Black
        Me.lbltii_corptaxrate.Location = New System.Drawing.Point(407, 483)
        Me.lbltii_corptaxrate.Name = "lbltii_corptaxrate"
        Me.lbltii_corptaxrate.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_corptaxrate.TabIndex = 165
        Me.lbltii_corptaxrate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(440, 483)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 13)
        Me.Label38.TabIndex = 164
        Me.Label38.Text = "%"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(273, 483)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(129, 13)
        Me.Label36.TabIndex = 163
        Me.Label36.Text = "Corporation tax rate:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_eprcost
        '
        Me.lbltii_eprcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_eprcost.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_eprcost.ForeColor = System.Drawing.Color.Black
        Me.lbltii_eprcost.Location = New System.Drawing.Point(407, 458)
        Me.lbltii_eprcost.Name = "lbltii_eprcost"
        Me.lbltii_eprcost.Size = New System.Drawing.Size(60, 15)
        Me.lbltii_eprcost.TabIndex = 162
        Me.lbltii_eprcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(473, 459)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 13)
        Me.Label35.TabIndex = 161
        Me.Label35.Text = "each period"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(141, 459)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(261, 13)
        Me.Label34.TabIndex = 160
        Me.Label34.Text = "Cost of the management consultants report:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(7, 457)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 15)
        Me.Label33.TabIndex = 159
        Me.Label33.Text = "MISCELLANEOUS"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_bustpaidback
        '
        Me.lbltii_bustpaidback.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_bustpaidback.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_bustpaidback.ForeColor = System.Drawing.Color.Black
        Me.lbltii_bustpaidback.Location = New System.Drawing.Point(648, 416)
        Me.lbltii_bustpaidback.Name = "lbltii_bustpaidback"
        Me.lbltii_bustpaidback.Size = New System.Drawing.Size(96, 15)
        Me.lbltii_bustpaidback.TabIndex = 158
        Me.lbltii_bustpaidback.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(147, 418)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(496, 13)
        Me.Label32.TabIndex = 157
        Me.Label32.Text = "If an investment company ceases trading, the amount invested recovered is between"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltii_invjobdelayred
        '
        Me.lbltii_invjobdelayred.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_invjobdelayred.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_invjobdelayred.ForeColor = System.Drawing.Color.Black
        Me.lbltii_invjobdelayred.Location = New System.Drawing.Point(838, 381)
        Me.lbltii_invjobdelayred.Name = "lbltii_invjobdelayred"
        Me.lbltii_invjobdelayred.Size = New System.Drawing.Size(96, 15)
        Me.lbltii_invjobdelayred.TabIndex = 156
        Me.lbltii_invjobdelayred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label31.ForeColor = System.Drawing.Color.Black
        Me.label31.Location = New System.Drawing.Point(634, 381)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(198, 13)
        Me.label31.TabIndex = 155
        Me.label31.Text = "job delay reductions are between"
        Me.label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_invrskcostred
        '
        Me.lbltii_invrskcostred.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_invrskcostred.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_invrskcostred.ForeColor = System.Drawing.Color.Black
        Me.lbltii_invrskcostred.Location = New System.Drawing.Point(838, 352)
        Me.lbltii_invrskcostred.Name = "lbltii_invrskcostred"
        Me.lbltii_invrskcostred.Size = New System.Drawing.Size(96, 15)
        Me.lbltii_invrskcostred.TabIndex = 154
        Me.lbltii_invrskcostred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(135, 341)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(697, 26)
        Me.Label30.TabIndex = 153
        Me.Label30.Text = resources.GetString("Label30.Text")
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_invbldcostred
        '
        Me.lbltii_invbldcostred.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_invbldcostred.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_invbldcostred.ForeColor = System.Drawing.Color.Black
        Me.lbltii_invbldcostred.Location = New System.Drawing.Point(838, 313)
        Me.lbltii_invbldcostred.Name = "lbltii_invbldcostred"
        Me.lbltii_invbldcostred.Size = New System.Drawing.Size(96, 15)
        Me.lbltii_invbldcostred.TabIndex = 152
        Me.lbltii_invbldcostred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(132, 302)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(700, 26)
        Me.Label29.TabIndex = 151
        Me.Label29.Text = "For investments that deliver build cost reductions, once the minimum amount has be" & _
            "en invested to obtain benefits, and depending upon how much has been invested, t" & _
            "he build cost reductions are between"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(351, 278)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(416, 13)
        Me.Label28.TabIndex = 150
        Me.Label28.Text = "needs to have been invested to obtain any benefits for jobs in progress"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltii_invminobtainben
        '
        Me.lbltii_invminobtainben.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_invminobtainben.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_invminobtainben.ForeColor = System.Drawing.Color.Black
        Me.lbltii_invminobtainben.Location = New System.Drawing.Point(285, 278)
        Me.lbltii_invminobtainben.Name = "lbltii_invminobtainben"
        Me.lbltii_invminobtainben.Size = New System.Drawing.Size(60, 15)
        Me.lbltii_invminobtainben.TabIndex = 149
        Me.lbltii_invminobtainben.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(145, 278)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(134, 13)
        Me.Label26.TabIndex = 148
        Me.Label26.Text = "A minimum amount of"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(648, 222)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 13)
        Me.Label27.TabIndex = 147
        Me.Label27.Text = "each period"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltii_invmaxinc
        '
        Me.lbltii_invmaxinc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_invmaxinc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_invmaxinc.ForeColor = System.Drawing.Color.Black
        Me.lbltii_invmaxinc.Location = New System.Drawing.Point(582, 222)
        Me.lbltii_invmaxinc.Name = "lbltii_invmaxinc"
        Me.lbltii_invmaxinc.Size = New System.Drawing.Size(60, 15)
        Me.lbltii_invmaxinc.TabIndex = 146
        Me.lbltii_invmaxinc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(145, 223)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(431, 13)
        Me.Label25.TabIndex = 145
        Me.Label25.Text = "For each investment the maximum increase in the investment is limited to"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(347, 200)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(191, 13)
        Me.Label24.TabIndex = 144
        Me.Label24.Text = "investments at any point in time"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltii_maxnuminvest
        '
        Me.lbltii_maxnuminvest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_maxnuminvest.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_maxnuminvest.ForeColor = System.Drawing.Color.Black
        Me.lbltii_maxnuminvest.Location = New System.Drawing.Point(314, 199)
        Me.lbltii_maxnuminvest.Name = "lbltii_maxnuminvest"
        Me.lbltii_maxnuminvest.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_maxnuminvest.TabIndex = 143
        Me.lbltii_maxnuminvest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(145, 200)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 142
        Me.Label23.Text = "There cannot be more than"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(147, 399)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(97, 13)
        Me.Label22.TabIndex = 141
        Me.Label22.Text = "Cease trading"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(145, 258)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(193, 13)
        Me.Label21.TabIndex = 140
        Me.Label21.Text = "Benefits for jobs in progress"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(145, 182)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 13)
        Me.Label20.TabIndex = 139
        Me.Label20.Text = "Restrictions"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(7, 181)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 15)
        Me.Label19.TabIndex = 138
        Me.Label19.Text = "INVESTMENTS"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_capalw
        '
        Me.lbltii_capalw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_capalw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_capalw.ForeColor = System.Drawing.Color.Black
        Me.lbltii_capalw.Location = New System.Drawing.Point(279, 144)
        Me.lbltii_capalw.Name = "lbltii_capalw"
        Me.lbltii_capalw.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_capalw.TabIndex = 122
        Me.lbltii_capalw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_capbsedeprate
        '
        Me.lbltii_capbsedeprate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_capbsedeprate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_capbsedeprate.ForeColor = System.Drawing.Color.Black
        Me.lbltii_capbsedeprate.Location = New System.Drawing.Point(279, 123)
        Me.lbltii_capbsedeprate.Name = "lbltii_capbsedeprate"
        Me.lbltii_capbsedeprate.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_capbsedeprate.TabIndex = 121
        Me.lbltii_capbsedeprate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_capbseliq
        '
        Me.lbltii_capbseliq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_capbseliq.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_capbseliq.ForeColor = System.Drawing.Color.Black
        Me.lbltii_capbseliq.Location = New System.Drawing.Point(279, 103)
        Me.lbltii_capbseliq.Name = "lbltii_capbseliq"
        Me.lbltii_capbseliq.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_capbseliq.TabIndex = 120
        Me.lbltii_capbseliq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_maxinccapbse
        '
        Me.lbltii_maxinccapbse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_maxinccapbse.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_maxinccapbse.ForeColor = System.Drawing.Color.Black
        Me.lbltii_maxinccapbse.Location = New System.Drawing.Point(279, 84)
        Me.lbltii_maxinccapbse.Name = "lbltii_maxinccapbse"
        Me.lbltii_maxinccapbse.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_maxinccapbse.TabIndex = 119
        Me.lbltii_maxinccapbse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(312, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 13)
        Me.Label18.TabIndex = 118
        Me.Label18.Text = "% per annum"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(312, 123)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 13)
        Me.Label17.TabIndex = 117
        Me.Label17.Text = "% per annum"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(312, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 13)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "% this period"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(312, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 13)
        Me.Label15.TabIndex = 115
        Me.Label15.Text = "% this period"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(145, 146)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 13)
        Me.Label14.TabIndex = 114
        Me.Label14.Text = "Capital writing down:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(162, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 13)
        Me.Label13.TabIndex = 113
        Me.Label13.Text = "Depreciation rate:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(160, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 13)
        Me.Label12.TabIndex = 112
        Me.Label12.Text = "Sold off limited to:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(154, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 13)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "Increase limited to:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(7, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 15)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "CAPITAL BASE"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_overdraftlimit
        '
        Me.lbltii_overdraftlimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_overdraftlimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_overdraftlimit.ForeColor = System.Drawing.Color.Black
        Me.lbltii_overdraftlimit.Location = New System.Drawing.Point(246, 50)
        Me.lbltii_overdraftlimit.Name = "lbltii_overdraftlimit"
        Me.lbltii_overdraftlimit.Size = New System.Drawing.Size(60, 15)
        Me.lbltii_overdraftlimit.TabIndex = 100
        Me.lbltii_overdraftlimit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(147, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "Overdraft limit:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_bankoverdraftrate
        '
        Me.lbltii_bankoverdraftrate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_bankoverdraftrate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_bankoverdraftrate.ForeColor = System.Drawing.Color.Black
        Me.lbltii_bankoverdraftrate.Location = New System.Drawing.Point(246, 31)
        Me.lbltii_bankoverdraftrate.Name = "lbltii_bankoverdraftrate"
        Me.lbltii_bankoverdraftrate.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_bankoverdraftrate.TabIndex = 103
        Me.lbltii_bankoverdraftrate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(279, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "% per annum"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(148, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 101
        Me.Label8.Text = "Overdraft rate:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_bankcreditrate
        '
        Me.lbltii_bankcreditrate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_bankcreditrate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_bankcreditrate.ForeColor = System.Drawing.Color.Black
        Me.lbltii_bankcreditrate.Location = New System.Drawing.Point(246, 12)
        Me.lbltii_bankcreditrate.Name = "lbltii_bankcreditrate"
        Me.lbltii_bankcreditrate.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_bankcreditrate.TabIndex = 99
        Me.lbltii_bankcreditrate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(279, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "% per annum"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(168, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 13)
        Me.Label11.TabIndex = 97
        Me.Label11.Text = "Credit rate:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(7, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "CASH ACCOUNT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProductionPanel
        '
        Me.ProductionPanel.Controls.Add(Me.lbltii_proccost)
        Me.ProductionPanel.Controls.Add(Me.lbltii_maxnumongoingjobs)
        Me.ProductionPanel.Controls.Add(Me.Label51)
        Me.ProductionPanel.Controls.Add(Me.DGV_Results_Risk)
        Me.ProductionPanel.Controls.Add(Me.MaxForwardWorkingCapitalMultiplierLabel)
        Me.ProductionPanel.Controls.Add(Me.Label53)
        Me.ProductionPanel.Controls.Add(Me.Label54)
        Me.ProductionPanel.Controls.Add(Me.Label52)
        Me.ProductionPanel.Controls.Add(Me.Label49)
        Me.ProductionPanel.Controls.Add(Me.Label45)
        Me.ProductionPanel.Controls.Add(Me.Label46)
        Me.ProductionPanel.Controls.Add(Me.Label47)
        Me.ProductionPanel.Controls.Add(Me.Label48)
        Me.ProductionPanel.Controls.Add(Me.ListBox5)
        Me.ProductionPanel.Controls.Add(Me.ListBox6)
        Me.ProductionPanel.Location = New System.Drawing.Point(5, 35)
        Me.ProductionPanel.Name = "ProductionPanel"
        Me.ProductionPanel.Size = New System.Drawing.Size(691, 278)
        Me.ProductionPanel.TabIndex = 139
        '
        'lbltii_proccost
        '
        Me.lbltii_proccost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_proccost.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_proccost.ForeColor = System.Drawing.Color.Black
        Me.lbltii_proccost.Location = New System.Drawing.Point(361, 12)
        Me.lbltii_proccost.Name = "lbltii_proccost"
        Me.lbltii_proccost.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_proccost.TabIndex = 144
        Me.lbltii_proccost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_maxnumongoingjobs
        '
        Me.lbltii_maxnumongoingjobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_maxnumongoingjobs.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltii_maxnumongoingjobs.ForeColor = System.Drawing.Color.Black
        Me.lbltii_maxnumongoingjobs.Location = New System.Drawing.Point(553, 82)
        Me.lbltii_maxnumongoingjobs.Name = "lbltii_maxnumongoingjobs"
        Me.lbltii_maxnumongoingjobs.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_maxnumongoingjobs.TabIndex = 139
        Me.lbltii_maxnumongoingjobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(586, 83)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 13)
        Me.Label51.TabIndex = 138
        Me.Label51.Text = "jobs"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV_Results_Risk
        '
        Me.DGV_Results_Risk.AllowUserToAddRows = False
        Me.DGV_Results_Risk.AllowUserToDeleteRows = False
        Me.DGV_Results_Risk.AllowUserToResizeColumns = False
        Me.DGV_Results_Risk.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Results_Risk.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Results_Risk.AutoGenerateColumns = False
        Me.DGV_Results_Risk.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Risk.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Risk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Results_Risk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Risk.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LevelRiskDescriptionColumn, Me.tii_lvlrskchanceoccurring})
        Me.DGV_Results_Risk.DataSource = Me.BindingSource_Lvl
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Risk.DefaultCellStyle = DataGridViewCellStyle13
        Me.DGV_Results_Risk.Enabled = False
        Me.DGV_Results_Risk.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Risk.Location = New System.Drawing.Point(178, 162)
        Me.DGV_Results_Risk.MultiSelect = False
        Me.DGV_Results_Risk.Name = "DGV_Results_Risk"
        Me.DGV_Results_Risk.ReadOnly = True
        Me.DGV_Results_Risk.RowHeadersVisible = False
        Me.DGV_Results_Risk.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Risk.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results_Risk.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Risk.Size = New System.Drawing.Size(185, 87)
        Me.DGV_Results_Risk.TabIndex = 137
        '
        'LevelRiskDescriptionColumn
        '
        Me.LevelRiskDescriptionColumn.DataPropertyName = "tii_lvlrskdesc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelRiskDescriptionColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.LevelRiskDescriptionColumn.HeaderText = "Likelihood"
        Me.LevelRiskDescriptionColumn.Name = "LevelRiskDescriptionColumn"
        Me.LevelRiskDescriptionColumn.ReadOnly = True
        Me.LevelRiskDescriptionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LevelRiskDescriptionColumn.Width = 80
        '
        'tii_lvlrskchanceoccurring
        '
        Me.tii_lvlrskchanceoccurring.DataPropertyName = "tii_lvlrskchanceoccurring"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tii_lvlrskchanceoccurring.DefaultCellStyle = DataGridViewCellStyle4
        Me.tii_lvlrskchanceoccurring.HeaderText = "Chance it hits"
        Me.tii_lvlrskchanceoccurring.Name = "tii_lvlrskchanceoccurring"
        Me.tii_lvlrskchanceoccurring.ReadOnly = True
        Me.tii_lvlrskchanceoccurring.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MaxForwardWorkingCapitalMultiplierLabel
        '
        Me.MaxForwardWorkingCapitalMultiplierLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MaxForwardWorkingCapitalMultiplierLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxForwardWorkingCapitalMultiplierLabel.ForeColor = System.Drawing.Color.Black
        Me.MaxForwardWorkingCapitalMultiplierLabel.Location = New System.Drawing.Point(375, 115)
        Me.MaxForwardWorkingCapitalMultiplierLabel.Name = "MaxForwardWorkingCapitalMultiplierLabel"
        Me.MaxForwardWorkingCapitalMultiplierLabel.Size = New System.Drawing.Size(27, 15)
        Me.MaxForwardWorkingCapitalMultiplierLabel.TabIndex = 136
        Me.MaxForwardWorkingCapitalMultiplierLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(411, 115)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(132, 13)
        Me.Label53.TabIndex = 135
        Me.Label53.Text = "times the capital base"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(173, 115)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(196, 13)
        Me.Label54.TabIndex = 134
        Me.Label54.Text = "Forward workload cannot exceed"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(174, 64)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(373, 39)
        Me.Label52.TabIndex = 133
        Me.Label52.Text = "In a period, the number of jobs in progress at the beginning of the period, plus " & _
            "the number won during bidding, cannot exceed"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label52.UseMnemonic = False
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(17, 162)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(152, 15)
        Me.Label49.TabIndex = 132
        Me.Label49.Text = "RISK"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(6, 63)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(163, 15)
        Me.Label45.TabIndex = 131
        Me.Label45.Text = "BIDDING LIMITATIONS"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(391, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(189, 13)
        Me.Label46.TabIndex = 129
        Me.Label46.Text = "% of the approximate job value"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(175, 12)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(181, 13)
        Me.Label47.TabIndex = 128
        Me.Label47.Text = "The cost of bidding for a job is"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(17, 10)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(152, 15)
        Me.Label48.TabIndex = 127
        Me.Label48.Text = "BIDDING COSTS"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'OverheadPanel
        '
        Me.OverheadPanel.Controls.Add(Me.DGV_Results_Ovh)
        Me.OverheadPanel.Controls.Add(Me.Label44)
        Me.OverheadPanel.Controls.Add(Me.Label43)
        Me.OverheadPanel.Controls.Add(Me.Label42)
        Me.OverheadPanel.Controls.Add(Me.Label39)
        Me.OverheadPanel.Controls.Add(Me.OverheadMaxSecondaryChargeLabel)
        Me.OverheadPanel.Controls.Add(Me.Label40)
        Me.OverheadPanel.Controls.Add(Me.Label41)
        Me.OverheadPanel.Controls.Add(Me.Label37)
        Me.OverheadPanel.Controls.Add(Me.ListBox3)
        Me.OverheadPanel.Controls.Add(Me.ListBox4)
        Me.OverheadPanel.Location = New System.Drawing.Point(5, 35)
        Me.OverheadPanel.Name = "OverheadPanel"
        Me.OverheadPanel.Size = New System.Drawing.Size(775, 278)
        Me.OverheadPanel.TabIndex = 140
        '
        'DGV_Results_Ovh
        '
        Me.DGV_Results_Ovh.AllowUserToAddRows = False
        Me.DGV_Results_Ovh.AllowUserToDeleteRows = False
        Me.DGV_Results_Ovh.AllowUserToResizeColumns = False
        Me.DGV_Results_Ovh.AllowUserToResizeRows = False
        Me.DGV_Results_Ovh.AutoGenerateColumns = False
        Me.DGV_Results_Ovh.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Ovh.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Ovh.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Results_Ovh.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Ovh.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OverheadDescriptionColumn, Me.tii_ohcompsalary, Me.tii_ohcomprecruittraincost, Me.tii_ohcomppayoffcost, Me.tii_ohcompaddnumempper, Me.tii_ohagensalary})
        Me.DGV_Results_Ovh.DataSource = Me.BindingSource_Ovh
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Ovh.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_Results_Ovh.Enabled = False
        Me.DGV_Results_Ovh.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Ovh.Location = New System.Drawing.Point(179, 87)
        Me.DGV_Results_Ovh.MultiSelect = False
        Me.DGV_Results_Ovh.Name = "DGV_Results_Ovh"
        Me.DGV_Results_Ovh.ReadOnly = True
        Me.DGV_Results_Ovh.RowHeadersVisible = False
        Me.DGV_Results_Ovh.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Ovh.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results_Ovh.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Ovh.Size = New System.Drawing.Size(552, 157)
        Me.DGV_Results_Ovh.TabIndex = 129
        '
        'OverheadDescriptionColumn
        '
        Me.OverheadDescriptionColumn.DataPropertyName = "tii_ohdesc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OverheadDescriptionColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.OverheadDescriptionColumn.HeaderText = "Department"
        Me.OverheadDescriptionColumn.Name = "OverheadDescriptionColumn"
        Me.OverheadDescriptionColumn.ReadOnly = True
        Me.OverheadDescriptionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OverheadDescriptionColumn.Width = 150
        '
        'tii_ohcompsalary
        '
        Me.tii_ohcompsalary.DataPropertyName = "tii_ohcompsalary"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "###,##0"
        Me.tii_ohcompsalary.DefaultCellStyle = DataGridViewCellStyle8
        Me.tii_ohcompsalary.HeaderText = "Annual salary"
        Me.tii_ohcompsalary.Name = "tii_ohcompsalary"
        Me.tii_ohcompsalary.ReadOnly = True
        Me.tii_ohcompsalary.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tii_ohcompsalary.Width = 80
        '
        'tii_ohcomprecruittraincost
        '
        Me.tii_ohcomprecruittraincost.DataPropertyName = "tii_ohcomprecruittraincost"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "##0 \%"
        Me.tii_ohcomprecruittraincost.DefaultCellStyle = DataGridViewCellStyle9
        Me.tii_ohcomprecruittraincost.HeaderText = "Recruit & training cost"
        Me.tii_ohcomprecruittraincost.Name = "tii_ohcomprecruittraincost"
        Me.tii_ohcomprecruittraincost.ReadOnly = True
        Me.tii_ohcomprecruittraincost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tii_ohcomprecruittraincost.Width = 80
        '
        'tii_ohcomppayoffcost
        '
        Me.tii_ohcomppayoffcost.DataPropertyName = "tii_ohcomppayoffcost"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "##0 \%"
        Me.tii_ohcomppayoffcost.DefaultCellStyle = DataGridViewCellStyle10
        Me.tii_ohcomppayoffcost.HeaderText = "Paying off cost"
        Me.tii_ohcomppayoffcost.Name = "tii_ohcomppayoffcost"
        Me.tii_ohcomppayoffcost.ReadOnly = True
        Me.tii_ohcomppayoffcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tii_ohcomppayoffcost.Width = 80
        '
        'tii_ohcompaddnumempper
        '
        Me.tii_ohcompaddnumempper.DataPropertyName = "tii_ohcompaddnumempper"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tii_ohcompaddnumempper.DefaultCellStyle = DataGridViewCellStyle11
        Me.tii_ohcompaddnumempper.HeaderText = "No. of extra staff allowed"
        Me.tii_ohcompaddnumempper.Name = "tii_ohcompaddnumempper"
        Me.tii_ohcompaddnumempper.ReadOnly = True
        Me.tii_ohcompaddnumempper.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tii_ohcompaddnumempper.Width = 80
        '
        'tii_ohagensalary
        '
        Me.tii_ohagensalary.DataPropertyName = "tii_ohagensalary"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "###,##0"
        Me.tii_ohagensalary.DefaultCellStyle = DataGridViewCellStyle12
        Me.tii_ohagensalary.HeaderText = "Annual salary"
        Me.tii_ohagensalary.Name = "tii_ohagensalary"
        Me.tii_ohagensalary.ReadOnly = True
        Me.tii_ohagensalary.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tii_ohagensalary.Width = 80
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(653, 54)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(78, 15)
        Me.Label44.TabIndex = 128
        Me.Label44.Text = "Agency"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(332, 54)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(320, 15)
        Me.Label43.TabIndex = 127
        Me.Label43.Text = "Company staff"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(413, 70)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(160, 15)
        Me.Label42.TabIndex = 126
        Me.Label42.Text = "% annual salary"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(12, 85)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 45)
        Me.Label39.TabIndex = 125
        Me.Label39.Text = "DEPARTMENTAL STAFFING LEVELS AND COSTS"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OverheadMaxSecondaryChargeLabel
        '
        Me.OverheadMaxSecondaryChargeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OverheadMaxSecondaryChargeLabel.ForeColor = System.Drawing.Color.Black
        Me.OverheadMaxSecondaryChargeLabel.Location = New System.Drawing.Point(538, 10)
        Me.OverheadMaxSecondaryChargeLabel.Name = "OverheadMaxSecondaryChargeLabel"
        Me.OverheadMaxSecondaryChargeLabel.Size = New System.Drawing.Size(27, 15)
        Me.OverheadMaxSecondaryChargeLabel.TabIndex = 124
        Me.OverheadMaxSecondaryChargeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(571, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 13)
        Me.Label40.TabIndex = 123
        Me.Label40.Text = "each period"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(179, 11)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(353, 13)
        Me.Label41.TabIndex = 122
        Me.Label41.Text = "The absolute change in % marketing effort in each sector cannot exceed:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(12, 9)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 15)
        Me.Label37.TabIndex = 121
        Me.Label37.Text = "MARKETING EFFORT"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Pan_Job
        '
        Me.Pan_Job.Controls.Add(Me.Label60)
        Me.Pan_Job.Controls.Add(Me.DGV_Results_Ol)
        Me.Pan_Job.Controls.Add(Me.Btn_By_Client)
        Me.Pan_Job.Controls.Add(Me.Btn_By_Country)
        Me.Pan_Job.Controls.Add(Me.Label57)
        Me.Pan_Job.Controls.Add(Me.lbltii_costinefflabonsite)
        Me.Pan_Job.Controls.Add(Me.Label68)
        Me.Pan_Job.Controls.Add(Me.Label69)
        Me.Pan_Job.Controls.Add(Me.Label56)
        Me.Pan_Job.Controls.Add(Me.lbltii_costidlelabpool)
        Me.Pan_Job.Controls.Add(Me.LabPoolOutputLabel)
        Me.Pan_Job.Controls.Add(Me.lbltii_ownlabtrainingcost)
        Me.Pan_Job.Controls.Add(Me.lbltii_newrecruitlimit)
        Me.Pan_Job.Controls.Add(Me.Label70)
        Me.Pan_Job.Controls.Add(Me.Label71)
        Me.Pan_Job.Controls.Add(Me.Label72)
        Me.Pan_Job.Controls.Add(Me.Label73)
        Me.Pan_Job.Controls.Add(Me.Label74)
        Me.Pan_Job.Controls.Add(Me.Label75)
        Me.Pan_Job.Controls.Add(Me.Label76)
        Me.Pan_Job.Controls.Add(Me.Label77)
        Me.Pan_Job.Controls.Add(Me.Label55)
        Me.Pan_Job.Controls.Add(Me.Label67)
        Me.Pan_Job.Controls.Add(Me.Label62)
        Me.Pan_Job.Controls.Add(Me.Label58)
        Me.Pan_Job.Controls.Add(Me.Label50)
        Me.Pan_Job.Controls.Add(Me.lbltii_ohcompreloccost)
        Me.Pan_Job.Controls.Add(Me.lbltii_ohcomppayoffcost)
        Me.Pan_Job.Controls.Add(Me.lbltii_ohcomprecruittraincost)
        Me.Pan_Job.Controls.Add(Me.Label59)
        Me.Pan_Job.Controls.Add(Me.Label61)
        Me.Pan_Job.Controls.Add(Me.Label63)
        Me.Pan_Job.Controls.Add(Me.Label64)
        Me.Pan_Job.Controls.Add(Me.Label65)
        Me.Pan_Job.Controls.Add(Me.Label66)
        Me.Pan_Job.Controls.Add(Me.ListBox7)
        Me.Pan_Job.Controls.Add(Me.ListBox8)
        Me.Pan_Job.Location = New System.Drawing.Point(5, 35)
        Me.Pan_Job.Name = "Pan_Job"
        Me.Pan_Job.Size = New System.Drawing.Size(688, 520)
        Me.Pan_Job.TabIndex = 141
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(305, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 13)
        Me.Label60.TabIndex = 182
        Me.Label60.Text = "% annual salary"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV_Results_Ol
        '
        Me.DGV_Results_Ol.AllowUserToAddRows = False
        Me.DGV_Results_Ol.AllowUserToDeleteRows = False
        Me.DGV_Results_Ol.AllowUserToResizeColumns = False
        Me.DGV_Results_Ol.AllowUserToResizeRows = False
        Me.DGV_Results_Ol.AutoGenerateColumns = False
        Me.DGV_Results_Ol.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Ol.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Ol.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DGV_Results_Ol.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Ol.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tii_secdesc_1, Me.tii_secmaxefflaboverman})
        Me.DGV_Results_Ol.DataSource = Me.BindingSource_Sec
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Ol.DefaultCellStyle = DataGridViewCellStyle17
        Me.DGV_Results_Ol.Enabled = False
        Me.DGV_Results_Ol.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Ol.Location = New System.Drawing.Point(185, 96)
        Me.DGV_Results_Ol.MultiSelect = False
        Me.DGV_Results_Ol.Name = "DGV_Results_Ol"
        Me.DGV_Results_Ol.ReadOnly = True
        Me.DGV_Results_Ol.RowHeadersVisible = False
        Me.DGV_Results_Ol.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Ol.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results_Ol.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Ol.Size = New System.Drawing.Size(266, 156)
        Me.DGV_Results_Ol.TabIndex = 181
        '
        'tii_secdesc_1
        '
        Me.tii_secdesc_1.DataPropertyName = "tii_secdesc"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tii_secdesc_1.DefaultCellStyle = DataGridViewCellStyle15
        Me.tii_secdesc_1.HeaderText = "Sector"
        Me.tii_secdesc_1.Name = "tii_secdesc_1"
        Me.tii_secdesc_1.ReadOnly = True
        Me.tii_secdesc_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tii_secdesc_1.Width = 150
        '
        'tii_secmaxefflaboverman
        '
        Me.tii_secmaxefflaboverman.DataPropertyName = "tii_secmaxefflaboverman"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "##0 \%"
        Me.tii_secmaxefflaboverman.DefaultCellStyle = DataGridViewCellStyle16
        Me.tii_secmaxefflaboverman.HeaderText = "Effective labour limit above the planned level"
        Me.tii_secmaxefflaboverman.Name = "tii_secmaxefflaboverman"
        Me.tii_secmaxefflaboverman.ReadOnly = True
        Me.tii_secmaxefflaboverman.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tii_secmaxefflaboverman.Width = 110
        '
        'Btn_By_Client
        '
        Me.Btn_By_Client.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_By_Client.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_By_Client.Location = New System.Drawing.Point(487, 480)
        Me.Btn_By_Client.Name = "Btn_By_Client"
        Me.Btn_By_Client.Size = New System.Drawing.Size(90, 22)
        Me.Btn_By_Client.TabIndex = 10
        Me.Btn_By_Client.Text = "By Client"
        Me.Btn_By_Client.UseVisualStyleBackColor = False
        '
        'Btn_By_Country
        '
        Me.Btn_By_Country.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_By_Country.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_By_Country.Location = New System.Drawing.Point(436, 390)
        Me.Btn_By_Country.Name = "Btn_By_Country"
        Me.Btn_By_Country.Size = New System.Drawing.Size(90, 22)
        Me.Btn_By_Country.TabIndex = 8
        Me.Btn_By_Country.Text = "By Country"
        Me.Btn_By_Country.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(182, 484)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(302, 13)
        Me.Label57.TabIndex = 178
        Me.Label57.Text = "Retention, late completion penalty and early completion bonus:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_costinefflabonsite
        '
        Me.lbltii_costinefflabonsite.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_costinefflabonsite.ForeColor = System.Drawing.Color.Black
        Me.lbltii_costinefflabonsite.Location = New System.Drawing.Point(344, 436)
        Me.lbltii_costinefflabonsite.Name = "lbltii_costinefflabonsite"
        Me.lbltii_costinefflabonsite.Size = New System.Drawing.Size(50, 15)
        Me.lbltii_costinefflabonsite.TabIndex = 177
        Me.lbltii_costinefflabonsite.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(400, 436)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(57, 13)
        Me.Label68.TabIndex = 176
        Me.Label68.Text = "per annum"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(182, 437)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(156, 13)
        Me.Label69.TabIndex = 175
        Me.Label69.Text = "Each ineffective labourer costs:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(182, 393)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(248, 13)
        Me.Label56.TabIndex = 174
        Me.Label56.Text = "Additional cost for each subcontractor each period:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_costidlelabpool
        '
        Me.lbltii_costidlelabpool.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_costidlelabpool.ForeColor = System.Drawing.Color.Black
        Me.lbltii_costidlelabpool.Location = New System.Drawing.Point(356, 343)
        Me.lbltii_costidlelabpool.Name = "lbltii_costidlelabpool"
        Me.lbltii_costidlelabpool.Size = New System.Drawing.Size(50, 15)
        Me.lbltii_costidlelabpool.TabIndex = 173
        Me.lbltii_costidlelabpool.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabPoolOutputLabel
        '
        Me.LabPoolOutputLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabPoolOutputLabel.ForeColor = System.Drawing.Color.Black
        Me.LabPoolOutputLabel.Location = New System.Drawing.Point(356, 323)
        Me.LabPoolOutputLabel.Name = "LabPoolOutputLabel"
        Me.LabPoolOutputLabel.Size = New System.Drawing.Size(50, 15)
        Me.LabPoolOutputLabel.TabIndex = 172
        Me.LabPoolOutputLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_ownlabtrainingcost
        '
        Me.lbltii_ownlabtrainingcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_ownlabtrainingcost.ForeColor = System.Drawing.Color.Black
        Me.lbltii_ownlabtrainingcost.Location = New System.Drawing.Point(356, 302)
        Me.lbltii_ownlabtrainingcost.Name = "lbltii_ownlabtrainingcost"
        Me.lbltii_ownlabtrainingcost.Size = New System.Drawing.Size(50, 15)
        Me.lbltii_ownlabtrainingcost.TabIndex = 171
        Me.lbltii_ownlabtrainingcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_newrecruitlimit
        '
        Me.lbltii_newrecruitlimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_newrecruitlimit.ForeColor = System.Drawing.Color.Black
        Me.lbltii_newrecruitlimit.Location = New System.Drawing.Point(379, 282)
        Me.lbltii_newrecruitlimit.Name = "lbltii_newrecruitlimit"
        Me.lbltii_newrecruitlimit.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_newrecruitlimit.TabIndex = 170
        Me.lbltii_newrecruitlimit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(412, 345)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(57, 13)
        Me.Label70.TabIndex = 169
        Me.Label70.Text = "per annum"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(412, 324)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(57, 13)
        Me.Label71.TabIndex = 168
        Me.Label71.Text = "per person"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(412, 304)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(57, 13)
        Me.Label72.TabIndex = 167
        Me.Label72.Text = "per person"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(412, 283)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(55, 13)
        Me.Label73.TabIndex = 166
        Me.Label73.Text = "this period"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(227, 345)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(123, 13)
        Me.Label74.TabIndex = 165
        Me.Label74.Text = "Each idle labourer costs:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(254, 325)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(96, 13)
        Me.Label75.TabIndex = 164
        Me.Label75.Text = "Labour payoff rate:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(182, 305)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(168, 13)
        Me.Label76.TabIndex = 163
        Me.Label76.Text = "Training cost for each new recruit:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(237, 284)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(113, 13)
        Me.Label77.TabIndex = 162
        Me.Label77.Text = "New recruits limited to:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(12, 484)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(159, 15)
        Me.Label55.TabIndex = 161
        Me.Label55.Text = "JOB COMPLETION"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(12, 434)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(159, 15)
        Me.Label67.TabIndex = 160
        Me.Label67.Text = "ALL LABOUR"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(12, 393)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(159, 15)
        Me.Label62.TabIndex = 159
        Me.Label62.Text = "SUBCONTRACT LABOUR"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(20, 284)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(151, 15)
        Me.Label58.TabIndex = 158
        Me.Label58.Text = "OWN LABOUR"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(20, 96)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(151, 17)
        Me.Label50.TabIndex = 157
        Me.Label50.Text = "OVERMANNING LIMITS"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_ohcompreloccost
        '
        Me.lbltii_ohcompreloccost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_ohcompreloccost.ForeColor = System.Drawing.Color.Black
        Me.lbltii_ohcompreloccost.Location = New System.Drawing.Point(272, 50)
        Me.lbltii_ohcompreloccost.Name = "lbltii_ohcompreloccost"
        Me.lbltii_ohcompreloccost.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_ohcompreloccost.TabIndex = 156
        Me.lbltii_ohcompreloccost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_ohcomppayoffcost
        '
        Me.lbltii_ohcomppayoffcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_ohcomppayoffcost.ForeColor = System.Drawing.Color.Black
        Me.lbltii_ohcomppayoffcost.Location = New System.Drawing.Point(272, 31)
        Me.lbltii_ohcomppayoffcost.Name = "lbltii_ohcomppayoffcost"
        Me.lbltii_ohcomppayoffcost.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_ohcomppayoffcost.TabIndex = 155
        Me.lbltii_ohcomppayoffcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltii_ohcomprecruittraincost
        '
        Me.lbltii_ohcomprecruittraincost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltii_ohcomprecruittraincost.ForeColor = System.Drawing.Color.Black
        Me.lbltii_ohcomprecruittraincost.Location = New System.Drawing.Point(272, 11)
        Me.lbltii_ohcomprecruittraincost.Name = "lbltii_ohcomprecruittraincost"
        Me.lbltii_ohcomprecruittraincost.Size = New System.Drawing.Size(27, 15)
        Me.lbltii_ohcomprecruittraincost.TabIndex = 154
        Me.lbltii_ohcomprecruittraincost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(305, 50)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 13)
        Me.Label59.TabIndex = 153
        Me.Label59.Text = "% annual salary"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(305, 12)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 13)
        Me.Label61.TabIndex = 152
        Me.Label61.Text = "% annual salary"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(180, 50)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(89, 13)
        Me.Label63.TabIndex = 151
        Me.Label63.Text = "Relocating costs:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(184, 30)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(85, 13)
        Me.Label64.TabIndex = 150
        Me.Label64.Text = "Paying off costs:"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(183, 11)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(86, 13)
        Me.Label65.TabIndex = 149
        Me.Label65.Text = "Recruiting costs:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(33, 11)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(138, 15)
        Me.Label66.TabIndex = 148
        Me.Label66.Text = "PROJECT MANAGERS"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Pan_Legend
        '
        Me.Pan_Legend.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Pan_Legend.Controls.Add(Me.Label4)
        Me.Pan_Legend.Controls.Add(Me.Label5)
        Me.Pan_Legend.Controls.Add(Me.Label3)
        Me.Pan_Legend.Controls.Add(Me.lbljoo_estdesfee)
        Me.Pan_Legend.Controls.Add(Me.ListBox1)
        Me.Pan_Legend.Controls.Add(Me.ListBox2)
        Me.Pan_Legend.Location = New System.Drawing.Point(787, 555)
        Me.Pan_Legend.Name = "Pan_Legend"
        Me.Pan_Legend.Size = New System.Drawing.Size(179, 41)
        Me.Pan_Legend.TabIndex = 142
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(39, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 13)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "Can vary each period"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 15)
        Me.Label5.TabIndex = 168
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(39, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "Fixed for all periods"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbljoo_estdesfee
        '
        Me.lbljoo_estdesfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estdesfee.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljoo_estdesfee.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estdesfee.Location = New System.Drawing.Point(3, 3)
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
        'FinanceSimulationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(980, 602)
        Me.Controls.Add(Me.Pan_Legend)
        Me.Controls.Add(Me.lbl_choice_pro)
        Me.Controls.Add(Me.lbl_choice_ovh)
        Me.Controls.Add(Me.lbl_choice_fin)
        Me.Controls.Add(Me.lbl_choice_job)
        Me.Controls.Add(Me.OverheadPanel)
        Me.Controls.Add(Me.ProductionPanel)
        Me.Controls.Add(Me.FinancePanel)
        Me.Controls.Add(Me.Pan_Job)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "FinanceSimulationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Industry Parameters"
        CType(Me.BindingSource_Ovh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Lvl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Sec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FinancePanel.ResumeLayout(False)
        Me.FinancePanel.PerformLayout()
        Me.ProductionPanel.ResumeLayout(False)
        Me.ProductionPanel.PerformLayout()
        CType(Me.DGV_Results_Risk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OverheadPanel.ResumeLayout(False)
        Me.OverheadPanel.PerformLayout()
        CType(Me.DGV_Results_Ovh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Job.ResumeLayout(False)
        Me.Pan_Job.PerformLayout()
        CType(Me.DGV_Results_Ol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Legend.ResumeLayout(False)
        Me.Pan_Legend.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
