<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDecProBid
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDecProBid))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Pan_Bid_Details = New System.Windows.Forms.Panel
        Me.lbl_oncost_prev = New System.Windows.Forms.Label
        Me.Pan_Ui = New System.Windows.Forms.Panel
        Me.lbl_ui_3 = New System.Windows.Forms.Label
        Me.lbl_ui_2 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl_ui_1 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lbl_divperequity = New System.Windows.Forms.Label
        Me.Cmbtdp_markup = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lbl_oncost = New System.Windows.Forms.Label
        Me.lbl_risk_contingency = New System.Windows.Forms.Label
        Me.Dgv_Results = New System.Windows.Forms.DataGridView
        Me.joor_desc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joor_likelihooddesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joor_impactcost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdr_contingency = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bindingsource_Tdr = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lbl_bid_submitted = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txttdp_oncostprjman = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_design_consultant_msg = New System.Windows.Forms.Label
        Me.Pan_Design_Consultant = New System.Windows.Forms.Panel
        Me.Btn_Choose_Design_Consultant = New System.Windows.Forms.Button
        Me.lbltdp_reqcodname = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbljoo_estbasecost = New System.Windows.Forms.Label
        Me.lbljoo_estsitecost = New System.Windows.Forms.Label
        Me.lbljoo_estbldcost = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Pan_Design_Cost = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbljoo_estdesfee = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LB_Options_Set_Bid = New System.Windows.Forms.ListBox
        Me.LB_Options_Bid = New System.Windows.Forms.ListBox
        Me.Pan_Known_Rival_Bidders = New System.Windows.Forms.Panel
        Me.lblcd_profile = New System.Windows.Forms.Label
        Me.DGV_Results_Bh = New System.Windows.Forms.DataGridView
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joob_per = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cou_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joob_markup = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Bh = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_base_country = New System.Windows.Forms.Label
        Me.LB_Known_Rival_Bidders = New System.Windows.Forms.ListBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Menu_Main.SuspendLayout()
        Me.Pan_Bid_Details.SuspendLayout()
        Me.Pan_Ui.SuspendLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Design_Consultant.SuspendLayout()
        Me.Pan_Design_Cost.SuspendLayout()
        Me.Pan_Known_Rival_Bidders.SuspendLayout()
        CType(Me.DGV_Results_Bh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Bh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Help})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Help
        '
        Me.Mnu_Help.Name = "Mnu_Help"
        Me.Mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Mnu_Help.Text = "Help"
        '
        'Pan_Bid_Details
        '
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_oncost_prev)
        Me.Pan_Bid_Details.Controls.Add(Me.Pan_Ui)
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_divperequity)
        Me.Pan_Bid_Details.Controls.Add(Me.Cmbtdp_markup)
        Me.Pan_Bid_Details.Controls.Add(Me.Label13)
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_oncost)
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_risk_contingency)
        Me.Pan_Bid_Details.Controls.Add(Me.Dgv_Results)
        Me.Pan_Bid_Details.Controls.Add(Me.Lbl_bid_submitted)
        Me.Pan_Bid_Details.Controls.Add(Me.Label12)
        Me.Pan_Bid_Details.Controls.Add(Me.Label11)
        Me.Pan_Bid_Details.Controls.Add(Me.Label7)
        Me.Pan_Bid_Details.Controls.Add(Me.txttdp_oncostprjman)
        Me.Pan_Bid_Details.Controls.Add(Me.Label6)
        Me.Pan_Bid_Details.Controls.Add(Me.Label4)
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_design_consultant_msg)
        Me.Pan_Bid_Details.Controls.Add(Me.Pan_Design_Consultant)
        Me.Pan_Bid_Details.Controls.Add(Me.Label3)
        Me.Pan_Bid_Details.Controls.Add(Me.lbljoo_estbasecost)
        Me.Pan_Bid_Details.Controls.Add(Me.lbljoo_estsitecost)
        Me.Pan_Bid_Details.Controls.Add(Me.lbljoo_estbldcost)
        Me.Pan_Bid_Details.Controls.Add(Me.Label2)
        Me.Pan_Bid_Details.Controls.Add(Me.Label1)
        Me.Pan_Bid_Details.Controls.Add(Me.Pan_Design_Cost)
        Me.Pan_Bid_Details.Controls.Add(Me.Label10)
        Me.Pan_Bid_Details.Controls.Add(Me.LB_Options_Set_Bid)
        Me.Pan_Bid_Details.Controls.Add(Me.LB_Options_Bid)
        Me.Pan_Bid_Details.Location = New System.Drawing.Point(5, 27)
        Me.Pan_Bid_Details.Name = "Pan_Bid_Details"
        Me.Pan_Bid_Details.Size = New System.Drawing.Size(557, 636)
        Me.Pan_Bid_Details.TabIndex = 0
        '
        'lbl_oncost_prev
        '
        Me.lbl_oncost_prev.BackColor = System.Drawing.Color.Red
        Me.lbl_oncost_prev.ForeColor = System.Drawing.Color.White
        Me.lbl_oncost_prev.Location = New System.Drawing.Point(311, 435)
        Me.lbl_oncost_prev.Name = "lbl_oncost_prev"
        Me.lbl_oncost_prev.Size = New System.Drawing.Size(80, 15)
        Me.lbl_oncost_prev.TabIndex = 112
        Me.lbl_oncost_prev.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_oncost_prev.Visible = False
        '
        'Pan_Ui
        '
        Me.Pan_Ui.Controls.Add(Me.lbl_ui_3)
        Me.Pan_Ui.Controls.Add(Me.lbl_ui_2)
        Me.Pan_Ui.Controls.Add(Me.Label17)
        Me.Pan_Ui.Controls.Add(Me.Label15)
        Me.Pan_Ui.Controls.Add(Me.Label16)
        Me.Pan_Ui.Controls.Add(Me.lbl_ui_1)
        Me.Pan_Ui.Controls.Add(Me.Label18)
        Me.Pan_Ui.Location = New System.Drawing.Point(3, 559)
        Me.Pan_Ui.Name = "Pan_Ui"
        Me.Pan_Ui.Size = New System.Drawing.Size(461, 72)
        Me.Pan_Ui.TabIndex = 111
        '
        'lbl_ui_3
        '
        Me.lbl_ui_3.AutoSize = True
        Me.lbl_ui_3.ForeColor = System.Drawing.Color.Black
        Me.lbl_ui_3.Location = New System.Drawing.Point(21, 51)
        Me.lbl_ui_3.Name = "lbl_ui_3"
        Me.lbl_ui_3.Size = New System.Drawing.Size(367, 13)
        Me.lbl_ui_3.TabIndex = 74
        Me.lbl_ui_3.Text = "The annual salary for project managers ranges from XX  to XX"
        Me.lbl_ui_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_ui_3.UseMnemonic = False
        '
        'lbl_ui_2
        '
        Me.lbl_ui_2.AutoSize = True
        Me.lbl_ui_2.ForeColor = System.Drawing.Color.Black
        Me.lbl_ui_2.Location = New System.Drawing.Point(21, 34)
        Me.lbl_ui_2.Name = "lbl_ui_2"
        Me.lbl_ui_2.Size = New System.Drawing.Size(266, 13)
        Me.lbl_ui_2.TabIndex = 73
        Me.lbl_ui_2.Text = "The planned duration of the job is XX periods"
        Me.lbl_ui_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_ui_2.UseMnemonic = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(3, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(12, 15)
        Me.Label17.TabIndex = 72
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 15)
        Me.Label15.TabIndex = 71
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(12, 15)
        Me.Label16.TabIndex = 70
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ui_1
        '
        Me.lbl_ui_1.AutoSize = True
        Me.lbl_ui_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_ui_1.Location = New System.Drawing.Point(21, 17)
        Me.lbl_ui_1.Name = "lbl_ui_1"
        Me.lbl_ui_1.Size = New System.Drawing.Size(212, 13)
        Me.lbl_ui_1.TabIndex = 69
        Me.lbl_ui_1.Text = "The job is in sector XX, based in XX"
        Me.lbl_ui_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_ui_1.UseMnemonic = False
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(461, 15)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "USEFUL INFORMATION"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_divperequity
        '
        Me.lbl_divperequity.AutoSize = True
        Me.lbl_divperequity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_divperequity.ForeColor = System.Drawing.Color.Black
        Me.lbl_divperequity.Location = New System.Drawing.Point(487, 485)
        Me.lbl_divperequity.Name = "lbl_divperequity"
        Me.lbl_divperequity.Size = New System.Drawing.Size(19, 13)
        Me.lbl_divperequity.TabIndex = 110
        Me.lbl_divperequity.Text = "%"
        Me.lbl_divperequity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmbtdp_markup
        '
        Me.Cmbtdp_markup.FormattingEnabled = True
        Me.Cmbtdp_markup.Location = New System.Drawing.Point(432, 482)
        Me.Cmbtdp_markup.Name = "Cmbtdp_markup"
        Me.Cmbtdp_markup.Size = New System.Drawing.Size(55, 21)
        Me.Cmbtdp_markup.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(216, 482)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(185, 17)
        Me.Label13.TabIndex = 109
        Me.Label13.Text = "Mark up:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_oncost
        '
        Me.lbl_oncost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_oncost.ForeColor = System.Drawing.Color.Black
        Me.lbl_oncost.Location = New System.Drawing.Point(404, 435)
        Me.lbl_oncost.Name = "lbl_oncost"
        Me.lbl_oncost.Size = New System.Drawing.Size(80, 15)
        Me.lbl_oncost.TabIndex = 108
        Me.lbl_oncost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_risk_contingency
        '
        Me.lbl_risk_contingency.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_risk_contingency.ForeColor = System.Drawing.Color.Black
        Me.lbl_risk_contingency.Location = New System.Drawing.Point(404, 412)
        Me.lbl_risk_contingency.Name = "lbl_risk_contingency"
        Me.lbl_risk_contingency.Size = New System.Drawing.Size(80, 15)
        Me.lbl_risk_contingency.TabIndex = 107
        Me.lbl_risk_contingency.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dgv_Results
        '
        Me.Dgv_Results.AllowUserToAddRows = False
        Me.Dgv_Results.AllowUserToDeleteRows = False
        Me.Dgv_Results.AllowUserToResizeColumns = False
        Me.Dgv_Results.AllowUserToResizeRows = False
        Me.Dgv_Results.AutoGenerateColumns = False
        Me.Dgv_Results.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joor_desc, Me.joor_likelihooddesc, Me.joor_impactcost, Me.tdr_contingency})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Tdr
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(6, 254)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(483, 155)
        Me.Dgv_Results.TabIndex = 106
        '
        'joor_desc
        '
        Me.joor_desc.DataPropertyName = "joor_desc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 6.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.joor_desc.DefaultCellStyle = DataGridViewCellStyle3
        Me.joor_desc.HeaderText = "Risk register"
        Me.joor_desc.Name = "joor_desc"
        Me.joor_desc.ReadOnly = True
        Me.joor_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_desc.Width = 180
        '
        'joor_likelihooddesc
        '
        Me.joor_likelihooddesc.DataPropertyName = "joor_likelihooddesc"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 6.75!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.joor_likelihooddesc.DefaultCellStyle = DataGridViewCellStyle4
        Me.joor_likelihooddesc.HeaderText = "Likelihood occurs"
        Me.joor_likelihooddesc.Name = "joor_likelihooddesc"
        Me.joor_likelihooddesc.ReadOnly = True
        Me.joor_likelihooddesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_likelihooddesc.Width = 160
        '
        'joor_impactcost
        '
        Me.joor_impactcost.DataPropertyName = "joor_impactcost"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "###,##0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.joor_impactcost.DefaultCellStyle = DataGridViewCellStyle5
        Me.joor_impactcost.HeaderText = "Impact cost"
        Me.joor_impactcost.Name = "joor_impactcost"
        Me.joor_impactcost.ReadOnly = True
        Me.joor_impactcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_impactcost.Width = 60
        '
        'tdr_contingency
        '
        Me.tdr_contingency.DataPropertyName = "tdr_contingency"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdr_contingency.DefaultCellStyle = DataGridViewCellStyle6
        Me.tdr_contingency.HeaderText = "Risk contingency"
        Me.tdr_contingency.Name = "tdr_contingency"
        Me.tdr_contingency.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdr_contingency.Width = 80
        '
        'Bindingsource_Tdr
        '
        Me.Bindingsource_Tdr.AllowNew = False
        Me.Bindingsource_Tdr.Sort = ""
        '
        'Lbl_bid_submitted
        '
        Me.Lbl_bid_submitted.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_bid_submitted.ForeColor = System.Drawing.Color.Black
        Me.Lbl_bid_submitted.Location = New System.Drawing.Point(404, 536)
        Me.Lbl_bid_submitted.Name = "Lbl_bid_submitted"
        Me.Lbl_bid_submitted.Size = New System.Drawing.Size(80, 15)
        Me.Lbl_bid_submitted.TabIndex = 105
        Me.Lbl_bid_submitted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(216, 536)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(185, 17)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "Bid submitted:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(236, 510)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(163, 22)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "BID SUBMITTED"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(235, 460)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 22)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "MARKUP"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txttdp_oncostprjman
        '
        Me.txttdp_oncostprjman.Location = New System.Drawing.Point(407, 228)
        Me.txttdp_oncostprjman.Name = "txttdp_oncostprjman"
        Me.txttdp_oncostprjman.Size = New System.Drawing.Size(80, 21)
        Me.txttdp_oncostprjman.TabIndex = 0
        Me.txttdp_oncostprjman.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(216, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(185, 17)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "Project manager allowance:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(235, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 22)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "ONCOSTS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_design_consultant_msg
        '
        Me.lbl_design_consultant_msg.ForeColor = System.Drawing.Color.Red
        Me.lbl_design_consultant_msg.Location = New System.Drawing.Point(215, 144)
        Me.lbl_design_consultant_msg.Name = "lbl_design_consultant_msg"
        Me.lbl_design_consultant_msg.Size = New System.Drawing.Size(188, 15)
        Me.lbl_design_consultant_msg.TabIndex = 99
        Me.lbl_design_consultant_msg.Text = "Not needed for a Build Only job"
        Me.lbl_design_consultant_msg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Design_Consultant
        '
        Me.Pan_Design_Consultant.Controls.Add(Me.Btn_Choose_Design_Consultant)
        Me.Pan_Design_Consultant.Controls.Add(Me.lbltdp_reqcodname)
        Me.Pan_Design_Consultant.Controls.Add(Me.ListBox3)
        Me.Pan_Design_Consultant.Controls.Add(Me.ListBox4)
        Me.Pan_Design_Consultant.Controls.Add(Me.Label8)
        Me.Pan_Design_Consultant.Location = New System.Drawing.Point(123, 162)
        Me.Pan_Design_Consultant.Name = "Pan_Design_Consultant"
        Me.Pan_Design_Consultant.Size = New System.Drawing.Size(440, 27)
        Me.Pan_Design_Consultant.TabIndex = 98
        Me.Pan_Design_Consultant.Visible = False
        '
        'Btn_Choose_Design_Consultant
        '
        Me.Btn_Choose_Design_Consultant.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Choose_Design_Consultant.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Choose_Design_Consultant.Location = New System.Drawing.Point(368, 4)
        Me.Btn_Choose_Design_Consultant.Name = "Btn_Choose_Design_Consultant"
        Me.Btn_Choose_Design_Consultant.Size = New System.Drawing.Size(61, 20)
        Me.Btn_Choose_Design_Consultant.TabIndex = 8
        Me.Btn_Choose_Design_Consultant.Text = "Select"
        Me.Btn_Choose_Design_Consultant.UseVisualStyleBackColor = False
        '
        'lbltdp_reqcodname
        '
        Me.lbltdp_reqcodname.BackColor = System.Drawing.Color.White
        Me.lbltdp_reqcodname.ForeColor = System.Drawing.Color.Black
        Me.lbltdp_reqcodname.Location = New System.Drawing.Point(179, 6)
        Me.lbltdp_reqcodname.Name = "lbltdp_reqcodname"
        Me.lbltdp_reqcodname.Size = New System.Drawing.Size(183, 15)
        Me.lbltdp_reqcodname.TabIndex = 95
        Me.lbltdp_reqcodname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(3, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 17)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "Design consultant allocated:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(235, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 22)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "DESIGN CONSULTANT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estbasecost
        '
        Me.lbljoo_estbasecost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbljoo_estbasecost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estbasecost.Location = New System.Drawing.Point(404, 92)
        Me.lbljoo_estbasecost.Name = "lbljoo_estbasecost"
        Me.lbljoo_estbasecost.Size = New System.Drawing.Size(80, 15)
        Me.lbljoo_estbasecost.TabIndex = 95
        Me.lbljoo_estbasecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estsitecost
        '
        Me.lbljoo_estsitecost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estsitecost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estsitecost.Location = New System.Drawing.Point(404, 70)
        Me.lbljoo_estsitecost.Name = "lbljoo_estsitecost"
        Me.lbljoo_estsitecost.Size = New System.Drawing.Size(80, 15)
        Me.lbljoo_estsitecost.TabIndex = 94
        Me.lbljoo_estsitecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estbldcost
        '
        Me.lbljoo_estbldcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estbldcost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estbldcost.Location = New System.Drawing.Point(404, 49)
        Me.lbljoo_estbldcost.Name = "lbljoo_estbldcost"
        Me.lbljoo_estbldcost.Size = New System.Drawing.Size(80, 15)
        Me.lbljoo_estbldcost.TabIndex = 93
        Me.lbljoo_estbldcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(287, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 15)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Site cost:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(287, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 15)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Build cost:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Design_Cost
        '
        Me.Pan_Design_Cost.Controls.Add(Me.Label9)
        Me.Pan_Design_Cost.Controls.Add(Me.lbljoo_estdesfee)
        Me.Pan_Design_Cost.Controls.Add(Me.ListBox1)
        Me.Pan_Design_Cost.Controls.Add(Me.ListBox2)
        Me.Pan_Design_Cost.Controls.Add(Me.Label5)
        Me.Pan_Design_Cost.Location = New System.Drawing.Point(195, 25)
        Me.Pan_Design_Cost.Name = "Pan_Design_Cost"
        Me.Pan_Design_Cost.Size = New System.Drawing.Size(279, 21)
        Me.Pan_Design_Cost.TabIndex = 90
        Me.Pan_Design_Cost.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(240, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbljoo_estdesfee
        '
        Me.lbljoo_estdesfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estdesfee.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estdesfee.Location = New System.Drawing.Point(209, 0)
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
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(15, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 15)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Design cost (% of build cost):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(235, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(163, 22)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "ESTIMATED COSTS"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_Options_Set_Bid
        '
        Me.LB_Options_Set_Bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Set_Bid.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Set_Bid.FormattingEnabled = True
        Me.LB_Options_Set_Bid.Location = New System.Drawing.Point(908, 597)
        Me.LB_Options_Set_Bid.Name = "LB_Options_Set_Bid"
        Me.LB_Options_Set_Bid.Size = New System.Drawing.Size(72, 17)
        Me.LB_Options_Set_Bid.TabIndex = 6
        Me.LB_Options_Set_Bid.Visible = False
        '
        'LB_Options_Bid
        '
        Me.LB_Options_Bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Bid.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Bid.FormattingEnabled = True
        Me.LB_Options_Bid.Location = New System.Drawing.Point(865, 597)
        Me.LB_Options_Bid.Name = "LB_Options_Bid"
        Me.LB_Options_Bid.Size = New System.Drawing.Size(40, 17)
        Me.LB_Options_Bid.TabIndex = 4
        Me.LB_Options_Bid.Visible = False
        '
        'Pan_Known_Rival_Bidders
        '
        Me.Pan_Known_Rival_Bidders.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Pan_Known_Rival_Bidders.Controls.Add(Me.lblcd_profile)
        Me.Pan_Known_Rival_Bidders.Controls.Add(Me.DGV_Results_Bh)
        Me.Pan_Known_Rival_Bidders.Controls.Add(Me.lbl_base_country)
        Me.Pan_Known_Rival_Bidders.Controls.Add(Me.LB_Known_Rival_Bidders)
        Me.Pan_Known_Rival_Bidders.Controls.Add(Me.Label14)
        Me.Pan_Known_Rival_Bidders.Controls.Add(Me.ListBox5)
        Me.Pan_Known_Rival_Bidders.Controls.Add(Me.ListBox6)
        Me.Pan_Known_Rival_Bidders.Location = New System.Drawing.Point(565, 27)
        Me.Pan_Known_Rival_Bidders.Name = "Pan_Known_Rival_Bidders"
        Me.Pan_Known_Rival_Bidders.Size = New System.Drawing.Size(425, 636)
        Me.Pan_Known_Rival_Bidders.TabIndex = 99
        '
        'lblcd_profile
        '
        Me.lblcd_profile.ForeColor = System.Drawing.Color.Black
        Me.lblcd_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcd_profile.Location = New System.Drawing.Point(4, 452)
        Me.lblcd_profile.Name = "lblcd_profile"
        Me.lblcd_profile.Size = New System.Drawing.Size(415, 171)
        Me.lblcd_profile.TabIndex = 95
        Me.lblcd_profile.Text = "Profile"
        '
        'DGV_Results_Bh
        '
        Me.DGV_Results_Bh.AllowUserToAddRows = False
        Me.DGV_Results_Bh.AllowUserToDeleteRows = False
        Me.DGV_Results_Bh.AllowUserToResizeColumns = False
        Me.DGV_Results_Bh.AllowUserToResizeRows = False
        Me.DGV_Results_Bh.AutoGenerateColumns = False
        Me.DGV_Results_Bh.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Bh.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Bh.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_Results_Bh.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Bh.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum, Me.joob_per, Me.cou_name, Me.joo_sectdesc, Me.joob_markup})
        Me.DGV_Results_Bh.DataSource = Me.BindingSource_Bh
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Bh.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_Results_Bh.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Bh.Location = New System.Drawing.Point(7, 109)
        Me.DGV_Results_Bh.MultiSelect = False
        Me.DGV_Results_Bh.Name = "DGV_Results_Bh"
        Me.DGV_Results_Bh.ReadOnly = True
        Me.DGV_Results_Bh.RowHeadersVisible = False
        Me.DGV_Results_Bh.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Bh.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results_Bh.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Bh.Size = New System.Drawing.Size(407, 334)
        Me.DGV_Results_Bh.TabIndex = 94
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle9
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.Width = 30
        '
        'joob_per
        '
        Me.joob_per.DataPropertyName = "joob_per"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.joob_per.DefaultCellStyle = DataGridViewCellStyle10
        Me.joob_per.HeaderText = "Period"
        Me.joob_per.Name = "joob_per"
        Me.joob_per.ReadOnly = True
        Me.joob_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joob_per.Width = 50
        '
        'cou_name
        '
        Me.cou_name.DataPropertyName = "cou_name"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cou_name.DefaultCellStyle = DataGridViewCellStyle11
        Me.cou_name.HeaderText = "Country"
        Me.cou_name.Name = "cou_name"
        Me.cou_name.ReadOnly = True
        Me.cou_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name.Width = 110
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle12
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'joob_markup
        '
        Me.joob_markup.DataPropertyName = "joob_markup"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.Format = "##0.0 \%"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.joob_markup.DefaultCellStyle = DataGridViewCellStyle13
        Me.joob_markup.HeaderText = "Markup"
        Me.joob_markup.Name = "joob_markup"
        Me.joob_markup.ReadOnly = True
        Me.joob_markup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joob_markup.Width = 60
        '
        'BindingSource_Bh
        '
        Me.BindingSource_Bh.AllowNew = False
        Me.BindingSource_Bh.Sort = ""
        '
        'lbl_base_country
        '
        Me.lbl_base_country.AutoSize = True
        Me.lbl_base_country.ForeColor = System.Drawing.Color.Black
        Me.lbl_base_country.Location = New System.Drawing.Point(208, 25)
        Me.lbl_base_country.Name = "lbl_base_country"
        Me.lbl_base_country.Size = New System.Drawing.Size(82, 13)
        Me.lbl_base_country.TabIndex = 93
        Me.lbl_base_country.Text = "Base country"
        Me.lbl_base_country.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_Known_Rival_Bidders
        '
        Me.LB_Known_Rival_Bidders.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Known_Rival_Bidders.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Known_Rival_Bidders.ForeColor = System.Drawing.Color.Black
        Me.LB_Known_Rival_Bidders.FormattingEnabled = True
        Me.LB_Known_Rival_Bidders.Location = New System.Drawing.Point(6, 25)
        Me.LB_Known_Rival_Bidders.Name = "LB_Known_Rival_Bidders"
        Me.LB_Known_Rival_Bidders.Size = New System.Drawing.Size(190, 78)
        Me.LB_Known_Rival_Bidders.TabIndex = 33
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(425, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "KNOWN RIVAL BIDDERS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.UseMnemonic = False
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
        'EiFrmTemDecProBid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.Pan_Known_Rival_Bidders)
        Me.Controls.Add(Me.Pan_Bid_Details)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDecProBid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Enter Bid Details"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Pan_Bid_Details.ResumeLayout(False)
        Me.Pan_Bid_Details.PerformLayout()
        Me.Pan_Ui.ResumeLayout(False)
        Me.Pan_Ui.PerformLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Design_Consultant.ResumeLayout(False)
        Me.Pan_Design_Cost.ResumeLayout(False)
        Me.Pan_Design_Cost.PerformLayout()
        Me.Pan_Known_Rival_Bidders.ResumeLayout(False)
        Me.Pan_Known_Rival_Bidders.PerformLayout()
        CType(Me.DGV_Results_Bh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Bh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Bindingsource_Tdr As System.Windows.Forms.BindingSource
    Friend WithEvents Pan_Bid_Details As System.Windows.Forms.Panel
    Friend WithEvents LB_Options_Bid As System.Windows.Forms.ListBox
    Friend WithEvents LB_Options_Set_Bid As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Pan_Design_Cost As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents lbljoo_estdesfee As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbljoo_estsitecost As System.Windows.Forms.Label
    Friend WithEvents lbljoo_estbldcost As System.Windows.Forms.Label
    Friend WithEvents lbljoo_estbasecost As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Pan_Design_Consultant As System.Windows.Forms.Panel
    Friend WithEvents lbltdp_reqcodname As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_design_consultant_msg As System.Windows.Forms.Label
    Friend WithEvents Btn_Choose_Design_Consultant As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txttdp_oncostprjman As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_bid_submitted As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_risk_contingency As System.Windows.Forms.Label
    Friend WithEvents lbl_oncost As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Cmbtdp_markup As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_divperequity As System.Windows.Forms.Label
    Friend WithEvents Pan_Known_Rival_Bidders As System.Windows.Forms.Panel
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LB_Known_Rival_Bidders As System.Windows.Forms.ListBox
    Friend WithEvents lbl_base_country As System.Windows.Forms.Label
    Friend WithEvents BindingSource_Bh As System.Windows.Forms.BindingSource
    Friend WithEvents DGV_Results_Bh As System.Windows.Forms.DataGridView
    Friend WithEvents lblcd_profile As System.Windows.Forms.Label
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joob_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joob_markup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pan_Ui As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_ui_1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_ui_2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_ui_3 As System.Windows.Forms.Label
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents joor_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_likelihooddesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_impactcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdr_contingency As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_oncost_prev As System.Windows.Forms.Label
End Class
