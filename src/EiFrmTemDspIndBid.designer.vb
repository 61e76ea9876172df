<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDspIndBid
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDspIndBid))
        Me.Pan_Bid_Details = New System.Windows.Forms.Panel()
        Me.lbltdp_oncostprjman = New System.Windows.Forms.Label()
        Me.Pan_Ui = New System.Windows.Forms.Panel()
        Me.lbl_ui_3 = New System.Windows.Forms.Label()
        Me.lbl_ui_2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_ui_1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_divperequity = New System.Windows.Forms.Label()
        Me.Cmbtdp_markup = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_oncost = New System.Windows.Forms.Label()
        Me.lbl_risk_contingency = New System.Windows.Forms.Label()
        Me.DGV_Results_U = New System.Windows.Forms.DataGridView()
        Me.tdr_contingency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Tdr = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dgv_Results_V = New System.Windows.Forms.DataGridView()
        Me.joor_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_likelihooddesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joor_impactcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Joor = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lbl_bid_submitted = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_design_consultant_msg = New System.Windows.Forms.Label()
        Me.Pan_Design_Consultant = New System.Windows.Forms.Panel()
        Me.lbltdp_reqcodname = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbljoo_estbasecost = New System.Windows.Forms.Label()
        Me.lbljoo_estsitecost = New System.Windows.Forms.Label()
        Me.lbljoo_estbldcost = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pan_Design_Cost = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbljoo_estdesfee = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LB_Options_Set_Bid = New System.Windows.Forms.ListBox()
        Me.LB_Options_Bid = New System.Windows.Forms.ListBox()
        Me.Pan_Bid_Details.SuspendLayout()
        Me.Pan_Ui.SuspendLayout()
        CType(Me.DGV_Results_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Joor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Design_Consultant.SuspendLayout()
        Me.Pan_Design_Cost.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pan_Bid_Details
        '
        Me.Pan_Bid_Details.Controls.Add(Me.lbltdp_oncostprjman)
        Me.Pan_Bid_Details.Controls.Add(Me.Pan_Ui)
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_divperequity)
        Me.Pan_Bid_Details.Controls.Add(Me.Cmbtdp_markup)
        Me.Pan_Bid_Details.Controls.Add(Me.Label13)
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_oncost)
        Me.Pan_Bid_Details.Controls.Add(Me.lbl_risk_contingency)
        Me.Pan_Bid_Details.Controls.Add(Me.DGV_Results_U)
        Me.Pan_Bid_Details.Controls.Add(Me.Dgv_Results_V)
        Me.Pan_Bid_Details.Controls.Add(Me.Lbl_bid_submitted)
        Me.Pan_Bid_Details.Controls.Add(Me.Label12)
        Me.Pan_Bid_Details.Controls.Add(Me.Label11)
        Me.Pan_Bid_Details.Controls.Add(Me.Label7)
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
        Me.Pan_Bid_Details.Location = New System.Drawing.Point(5, 12)
        Me.Pan_Bid_Details.Name = "Pan_Bid_Details"
        Me.Pan_Bid_Details.Size = New System.Drawing.Size(474, 636)
        Me.Pan_Bid_Details.TabIndex = 0
        '
        'lbltdp_oncostprjman
        '
        Me.lbltdp_oncostprjman.BackColor = System.Drawing.Color.White
        Me.lbltdp_oncostprjman.Enabled = False
        Me.lbltdp_oncostprjman.ForeColor = System.Drawing.Color.Black
        Me.lbltdp_oncostprjman.Location = New System.Drawing.Point(359, 228)
        Me.lbltdp_oncostprjman.Name = "lbltdp_oncostprjman"
        Me.lbltdp_oncostprjman.Size = New System.Drawing.Size(75, 15)
        Me.lbltdp_oncostprjman.TabIndex = 112
        Me.lbltdp_oncostprjman.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.lbl_divperequity.Location = New System.Drawing.Point(436, 484)
        Me.lbl_divperequity.Name = "lbl_divperequity"
        Me.lbl_divperequity.Size = New System.Drawing.Size(19, 13)
        Me.lbl_divperequity.TabIndex = 110
        Me.lbl_divperequity.Text = "%"
        Me.lbl_divperequity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmbtdp_markup
        '
        Me.Cmbtdp_markup.Enabled = False
        Me.Cmbtdp_markup.FormattingEnabled = True
        Me.Cmbtdp_markup.Location = New System.Drawing.Point(378, 482)
        Me.Cmbtdp_markup.Name = "Cmbtdp_markup"
        Me.Cmbtdp_markup.Size = New System.Drawing.Size(55, 21)
        Me.Cmbtdp_markup.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(168, 482)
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
        Me.lbl_oncost.Location = New System.Drawing.Point(359, 435)
        Me.lbl_oncost.Name = "lbl_oncost"
        Me.lbl_oncost.Size = New System.Drawing.Size(75, 15)
        Me.lbl_oncost.TabIndex = 108
        Me.lbl_oncost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_risk_contingency
        '
        Me.lbl_risk_contingency.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_risk_contingency.ForeColor = System.Drawing.Color.Black
        Me.lbl_risk_contingency.Location = New System.Drawing.Point(359, 412)
        Me.lbl_risk_contingency.Name = "lbl_risk_contingency"
        Me.lbl_risk_contingency.Size = New System.Drawing.Size(75, 15)
        Me.lbl_risk_contingency.TabIndex = 107
        Me.lbl_risk_contingency.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DGV_Results_U
        '
        Me.DGV_Results_U.AllowUserToAddRows = False
        Me.DGV_Results_U.AllowUserToDeleteRows = False
        Me.DGV_Results_U.AllowUserToResizeColumns = False
        Me.DGV_Results_U.AllowUserToResizeRows = False
        Me.DGV_Results_U.AutoGenerateColumns = False
        Me.DGV_Results_U.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_U.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_U.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_Results_U.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_U.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdr_contingency})
        Me.DGV_Results_U.DataSource = Me.Bindingsource_Tdr
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_U.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_Results_U.Enabled = False
        Me.DGV_Results_U.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_U.Location = New System.Drawing.Point(359, 254)
        Me.DGV_Results_U.MultiSelect = False
        Me.DGV_Results_U.Name = "DGV_Results_U"
        Me.DGV_Results_U.RowHeadersVisible = False
        Me.DGV_Results_U.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_U.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results_U.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_U.Size = New System.Drawing.Size(84, 155)
        Me.DGV_Results_U.TabIndex = 2
        '
        'tdr_contingency
        '
        Me.tdr_contingency.DataPropertyName = "tdr_contingency"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdr_contingency.DefaultCellStyle = DataGridViewCellStyle9
        Me.tdr_contingency.HeaderText = "Risk contingency"
        Me.tdr_contingency.Name = "tdr_contingency"
        Me.tdr_contingency.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdr_contingency.Width = 75
        '
        'Bindingsource_Tdr
        '
        Me.Bindingsource_Tdr.AllowNew = False
        Me.Bindingsource_Tdr.Sort = ""
        '
        'Dgv_Results_V
        '
        Me.Dgv_Results_V.AllowUserToAddRows = False
        Me.Dgv_Results_V.AllowUserToDeleteRows = False
        Me.Dgv_Results_V.AllowUserToResizeColumns = False
        Me.Dgv_Results_V.AllowUserToResizeRows = False
        Me.Dgv_Results_V.AutoGenerateColumns = False
        Me.Dgv_Results_V.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_V.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_V.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Dgv_Results_V.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_V.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joor_desc, Me.joor_likelihooddesc, Me.joor_impactcost})
        Me.Dgv_Results_V.DataSource = Me.BindingSource_Joor
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_V.DefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Results_V.Enabled = False
        Me.Dgv_Results_V.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_V.Location = New System.Drawing.Point(3, 254)
        Me.Dgv_Results_V.MultiSelect = False
        Me.Dgv_Results_V.Name = "Dgv_Results_V"
        Me.Dgv_Results_V.ReadOnly = True
        Me.Dgv_Results_V.RowHeadersVisible = False
        Me.Dgv_Results_V.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_V.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_V.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_V.Size = New System.Drawing.Size(355, 155)
        Me.Dgv_Results_V.TabIndex = 106
        '
        'joor_desc
        '
        Me.joor_desc.DataPropertyName = "joor_desc"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joor_desc.DefaultCellStyle = DataGridViewCellStyle2
        Me.joor_desc.HeaderText = "Risk register"
        Me.joor_desc.Name = "joor_desc"
        Me.joor_desc.ReadOnly = True
        Me.joor_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_desc.Width = 220
        '
        'joor_likelihooddesc
        '
        Me.joor_likelihooddesc.DataPropertyName = "joor_likelihooddesc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joor_likelihooddesc.DefaultCellStyle = DataGridViewCellStyle3
        Me.joor_likelihooddesc.HeaderText = "Likelihood occurs"
        Me.joor_likelihooddesc.Name = "joor_likelihooddesc"
        Me.joor_likelihooddesc.ReadOnly = True
        Me.joor_likelihooddesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_likelihooddesc.Width = 70
        '
        'joor_impactcost
        '
        Me.joor_impactcost.DataPropertyName = "joor_impactcost"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "###,##0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.joor_impactcost.DefaultCellStyle = DataGridViewCellStyle4
        Me.joor_impactcost.HeaderText = "Impact cost"
        Me.joor_impactcost.Name = "joor_impactcost"
        Me.joor_impactcost.ReadOnly = True
        Me.joor_impactcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joor_impactcost.Width = 60
        '
        'BindingSource_Joor
        '
        Me.BindingSource_Joor.AllowNew = False
        Me.BindingSource_Joor.Sort = ""
        '
        'Lbl_bid_submitted
        '
        Me.Lbl_bid_submitted.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_bid_submitted.ForeColor = System.Drawing.Color.Black
        Me.Lbl_bid_submitted.Location = New System.Drawing.Point(359, 536)
        Me.Lbl_bid_submitted.Name = "Lbl_bid_submitted"
        Me.Lbl_bid_submitted.Size = New System.Drawing.Size(75, 15)
        Me.Lbl_bid_submitted.TabIndex = 105
        Me.Lbl_bid_submitted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(168, 536)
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
        Me.Label11.Location = New System.Drawing.Point(190, 510)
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
        Me.Label7.Location = New System.Drawing.Point(190, 460)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 22)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "MARKUP"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(168, 228)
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
        Me.Label4.Location = New System.Drawing.Point(187, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 22)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "ONCOSTS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_design_consultant_msg
        '
        Me.lbl_design_consultant_msg.ForeColor = System.Drawing.Color.Red
        Me.lbl_design_consultant_msg.Location = New System.Drawing.Point(167, 144)
        Me.lbl_design_consultant_msg.Name = "lbl_design_consultant_msg"
        Me.lbl_design_consultant_msg.Size = New System.Drawing.Size(188, 15)
        Me.lbl_design_consultant_msg.TabIndex = 99
        Me.lbl_design_consultant_msg.Text = "Not needed for a Build Only job"
        Me.lbl_design_consultant_msg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Design_Consultant
        '
        Me.Pan_Design_Consultant.Controls.Add(Me.lbltdp_reqcodname)
        Me.Pan_Design_Consultant.Controls.Add(Me.ListBox3)
        Me.Pan_Design_Consultant.Controls.Add(Me.ListBox4)
        Me.Pan_Design_Consultant.Controls.Add(Me.Label8)
        Me.Pan_Design_Consultant.Location = New System.Drawing.Point(14, 162)
        Me.Pan_Design_Consultant.Name = "Pan_Design_Consultant"
        Me.Pan_Design_Consultant.Size = New System.Drawing.Size(440, 27)
        Me.Pan_Design_Consultant.TabIndex = 98
        Me.Pan_Design_Consultant.Visible = False
        '
        'lbltdp_reqcodname
        '
        Me.lbltdp_reqcodname.BackColor = System.Drawing.Color.White
        Me.lbltdp_reqcodname.Enabled = False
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
        Me.Label3.Location = New System.Drawing.Point(187, 118)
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
        Me.lbljoo_estbasecost.Location = New System.Drawing.Point(359, 92)
        Me.lbljoo_estbasecost.Name = "lbljoo_estbasecost"
        Me.lbljoo_estbasecost.Size = New System.Drawing.Size(75, 15)
        Me.lbljoo_estbasecost.TabIndex = 95
        Me.lbljoo_estbasecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estsitecost
        '
        Me.lbljoo_estsitecost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estsitecost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estsitecost.Location = New System.Drawing.Point(359, 70)
        Me.lbljoo_estsitecost.Name = "lbljoo_estsitecost"
        Me.lbljoo_estsitecost.Size = New System.Drawing.Size(75, 15)
        Me.lbljoo_estsitecost.TabIndex = 94
        Me.lbljoo_estsitecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbljoo_estbldcost
        '
        Me.lbljoo_estbldcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estbldcost.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estbldcost.Location = New System.Drawing.Point(359, 49)
        Me.lbljoo_estbldcost.Name = "lbljoo_estbldcost"
        Me.lbljoo_estbldcost.Size = New System.Drawing.Size(75, 15)
        Me.lbljoo_estbldcost.TabIndex = 93
        Me.lbljoo_estbldcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(241, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 15)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Site cost:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(241, 49)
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
        Me.Pan_Design_Cost.Location = New System.Drawing.Point(150, 25)
        Me.Pan_Design_Cost.Name = "Pan_Design_Cost"
        Me.Pan_Design_Cost.Size = New System.Drawing.Size(279, 21)
        Me.Pan_Design_Cost.TabIndex = 90
        Me.Pan_Design_Cost.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(245, 0)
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
        Me.Label10.Location = New System.Drawing.Point(185, 0)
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
        'EiFrmTemDspIndBid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(484, 658)
        Me.Controls.Add(Me.Pan_Bid_Details)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDspIndBid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "View Bid Details"
        Me.Pan_Bid_Details.ResumeLayout(False)
        Me.Pan_Bid_Details.PerformLayout()
        Me.Pan_Ui.ResumeLayout(False)
        Me.Pan_Ui.PerformLayout()
        CType(Me.DGV_Results_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Joor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Design_Consultant.ResumeLayout(False)
        Me.Pan_Design_Cost.ResumeLayout(False)
        Me.Pan_Design_Cost.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_bid_submitted As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results_V As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource_Joor As System.Windows.Forms.BindingSource
    Friend WithEvents DGV_Results_U As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_risk_contingency As System.Windows.Forms.Label
    Friend WithEvents lbl_oncost As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Cmbtdp_markup As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_divperequity As System.Windows.Forms.Label
    Friend WithEvents Pan_Ui As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_ui_1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_ui_2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_ui_3 As System.Windows.Forms.Label
    Friend WithEvents joor_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_likelihooddesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joor_impactcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbltdp_oncostprjman As System.Windows.Forms.Label
    Friend WithEvents tdr_contingency As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
