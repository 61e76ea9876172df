<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDspIndCli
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDspIndCli))
        Me.lbl_current = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblcli_profile = New System.Windows.Forms.Label()
        Me.label44 = New System.Windows.Forms.Label()
        Me.lblcou_name = New System.Windows.Forms.Label()
        Me.lblcli_type = New System.Windows.Forms.Label()
        Me.lblcli_jobret = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.cli_reldesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_reldesc1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_reldesc2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Pan_History = New System.Windows.Forms.Panel()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblcli_jobpen = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblcli_jobbonus = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblcli_procrelper = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblcli_procreldesc = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Pan_Client_Restrictions = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_History.SuspendLayout()
        Me.Pan_Client_Restrictions.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_current
        '
        Me.lbl_current.AutoSize = True
        Me.lbl_current.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_current.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_current.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_current.Location = New System.Drawing.Point(5, 9)
        Me.lbl_current.Name = "lbl_current"
        Me.lbl_current.Size = New System.Drawing.Size(53, 13)
        Me.lbl_current.TabIndex = 54
        Me.lbl_current.Text = "CLIENT"
        Me.lbl_current.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(38, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Based in:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(51, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Profile:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcli_profile
        '
        Me.lblcli_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_profile.ForeColor = System.Drawing.Color.Black
        Me.lblcli_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcli_profile.Location = New System.Drawing.Point(99, 60)
        Me.lblcli_profile.Name = "lblcli_profile"
        Me.lblcli_profile.Size = New System.Drawing.Size(482, 219)
        Me.lblcli_profile.TabIndex = 58
        '
        'label44
        '
        Me.label44.AutoSize = True
        Me.label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.label44.ForeColor = System.Drawing.Color.Black
        Me.label44.Location = New System.Drawing.Point(59, 44)
        Me.label44.Name = "label44"
        Me.label44.Size = New System.Drawing.Size(40, 13)
        Me.label44.TabIndex = 59
        Me.label44.Text = "Type:"
        Me.label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcou_name
        '
        Me.lblcou_name.AutoSize = True
        Me.lblcou_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcou_name.ForeColor = System.Drawing.Color.Black
        Me.lblcou_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcou_name.Location = New System.Drawing.Point(99, 28)
        Me.lblcou_name.Name = "lblcou_name"
        Me.lblcou_name.Size = New System.Drawing.Size(11, 13)
        Me.lblcou_name.TabIndex = 60
        Me.lblcou_name.Text = " "
        Me.lblcou_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcli_type
        '
        Me.lblcli_type.AutoSize = True
        Me.lblcli_type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_type.ForeColor = System.Drawing.Color.Black
        Me.lblcli_type.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcli_type.Location = New System.Drawing.Point(99, 44)
        Me.lblcli_type.Name = "lblcli_type"
        Me.lblcli_type.Size = New System.Drawing.Size(11, 13)
        Me.lblcli_type.TabIndex = 61
        Me.lblcli_type.Text = " "
        Me.lblcli_type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcli_jobret
        '
        Me.lblcli_jobret.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_jobret.ForeColor = System.Drawing.Color.Black
        Me.lblcli_jobret.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcli_jobret.Location = New System.Drawing.Point(757, 79)
        Me.lblcli_jobret.Name = "lblcli_jobret"
        Me.lblcli_jobret.Size = New System.Drawing.Size(30, 13)
        Me.lblcli_jobret.TabIndex = 102
        Me.lblcli_jobret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.label23.ForeColor = System.Drawing.Color.Black
        Me.label23.Location = New System.Drawing.Point(688, 79)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(66, 13)
        Me.label23.TabIndex = 101
        Me.label23.Text = "Retention:"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cli_reldesc, Me.joo_jobnum_disp, Me.cou_name_job, Me.joo_type, Me.joo_bimmodelused, Me.ad_reldesc1, Me.ad_reldesc2})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(0, 18)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(808, 343)
        Me.Dgv_Results.TabIndex = 105
        '
        'cli_reldesc
        '
        Me.cli_reldesc.DataPropertyName = "cli_reldesc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cli_reldesc.DefaultCellStyle = DataGridViewCellStyle3
        Me.cli_reldesc.HeaderText = "Current relationship"
        Me.cli_reldesc.Name = "cli_reldesc"
        Me.cli_reldesc.ReadOnly = True
        Me.cli_reldesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle4
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 30
        '
        'cou_name_job
        '
        Me.cou_name_job.DataPropertyName = "cou_name_job"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name_job.DefaultCellStyle = DataGridViewCellStyle5
        Me.cou_name_job.HeaderText = "Country"
        Me.cou_name_job.Name = "cou_name_job"
        Me.cou_name_job.ReadOnly = True
        Me.cou_name_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name_job.Width = 130
        '
        'joo_type
        '
        Me.joo_type.DataPropertyName = "joo_type"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type.DefaultCellStyle = DataGridViewCellStyle6
        Me.joo_type.HeaderText = "Type"
        Me.joo_type.Name = "joo_type"
        Me.joo_type.ReadOnly = True
        Me.joo_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type.Width = 40
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused.DefaultCellStyle = DataGridViewCellStyle7
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused.Width = 40
        '
        'ad_reldesc1
        '
        Me.ad_reldesc1.DataPropertyName = "ad_reldesc1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_reldesc1.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_reldesc1.HeaderText = "Factor affecting the relationship"
        Me.ad_reldesc1.Name = "ad_reldesc1"
        Me.ad_reldesc1.ReadOnly = True
        Me.ad_reldesc1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_reldesc1.Width = 270
        '
        'ad_reldesc2
        '
        Me.ad_reldesc2.DataPropertyName = "ad_reldesc2"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_reldesc2.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_reldesc2.HeaderText = "Affect"
        Me.ad_reldesc2.Name = "ad_reldesc2"
        Me.ad_reldesc2.ReadOnly = True
        Me.ad_reldesc2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_reldesc2.Width = 180
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(100, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(690, 15)
        Me.Label42.TabIndex = 116
        Me.Label42.Text = "How the relationship was formed"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_History
        '
        Me.Pan_History.Controls.Add(Me.ListBox3)
        Me.Pan_History.Controls.Add(Me.ListBox4)
        Me.Pan_History.Controls.Add(Me.Label42)
        Me.Pan_History.Controls.Add(Me.Dgv_Results)
        Me.Pan_History.Location = New System.Drawing.Point(5, 293)
        Me.Pan_History.Name = "Pan_History"
        Me.Pan_History.Size = New System.Drawing.Size(816, 370)
        Me.Pan_History.TabIndex = 120
        Me.Pan_History.Visible = False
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
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(648, 60)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(106, 13)
        Me.Label20.TabIndex = 125
        Me.Label20.Text = "Payment terms"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 13)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "Procurement restrictions"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(793, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(201, 13)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "% of measured value each period"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(793, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 13)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "% of tender value each period"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcli_jobpen
        '
        Me.lblcli_jobpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_jobpen.ForeColor = System.Drawing.Color.Black
        Me.lblcli_jobpen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcli_jobpen.Location = New System.Drawing.Point(757, 95)
        Me.lblcli_jobpen.Name = "lblcli_jobpen"
        Me.lblcli_jobpen.Size = New System.Drawing.Size(30, 13)
        Me.lblcli_jobpen.TabIndex = 129
        Me.lblcli_jobpen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(606, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 13)
        Me.Label7.TabIndex = 128
        Me.Label7.Text = "Late completion penalty:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(793, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 133
        Me.Label8.Text = "% of tender value"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcli_jobbonus
        '
        Me.lblcli_jobbonus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_jobbonus.ForeColor = System.Drawing.Color.Black
        Me.lblcli_jobbonus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcli_jobbonus.Location = New System.Drawing.Point(757, 111)
        Me.lblcli_jobbonus.Name = "lblcli_jobbonus"
        Me.lblcli_jobbonus.Size = New System.Drawing.Size(30, 13)
        Me.lblcli_jobbonus.TabIndex = 132
        Me.lblcli_jobbonus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(609, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 13)
        Me.Label10.TabIndex = 131
        Me.Label10.Text = "Early completion bonus:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(105, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(295, 13)
        Me.Label28.TabIndex = 136
        Me.Label28.Text = "the relationship with the client needs to be at least"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcli_procrelper
        '
        Me.lblcli_procrelper.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_procrelper.ForeColor = System.Drawing.Color.Black
        Me.lblcli_procrelper.Location = New System.Drawing.Point(79, 26)
        Me.lblcli_procrelper.Name = "lblcli_procrelper"
        Me.lblcli_procrelper.Size = New System.Drawing.Size(25, 13)
        Me.lblcli_procrelper.TabIndex = 135
        Me.lblcli_procrelper.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(1, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(76, 13)
        Me.Label26.TabIndex = 134
        Me.Label26.Text = "From period"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcli_procreldesc
        '
        Me.lblcli_procreldesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcli_procreldesc.ForeColor = System.Drawing.Color.Black
        Me.lblcli_procreldesc.Location = New System.Drawing.Point(79, 48)
        Me.lblcli_procreldesc.Name = "lblcli_procreldesc"
        Me.lblcli_procreldesc.Size = New System.Drawing.Size(80, 13)
        Me.lblcli_procreldesc.TabIndex = 137
        Me.lblcli_procreldesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(165, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(219, 13)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "for bidding to be allowed to continue."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pan_Client_Restrictions
        '
        Me.Pan_Client_Restrictions.Controls.Add(Me.ListBox1)
        Me.Pan_Client_Restrictions.Controls.Add(Me.Label6)
        Me.Pan_Client_Restrictions.Controls.Add(Me.lblcli_procreldesc)
        Me.Pan_Client_Restrictions.Controls.Add(Me.ListBox2)
        Me.Pan_Client_Restrictions.Controls.Add(Me.Label28)
        Me.Pan_Client_Restrictions.Controls.Add(Me.Label2)
        Me.Pan_Client_Restrictions.Controls.Add(Me.lblcli_procrelper)
        Me.Pan_Client_Restrictions.Controls.Add(Me.Label26)
        Me.Pan_Client_Restrictions.Location = New System.Drawing.Point(588, 146)
        Me.Pan_Client_Restrictions.Name = "Pan_Client_Restrictions"
        Me.Pan_Client_Restrictions.Size = New System.Drawing.Size(401, 74)
        Me.Pan_Client_Restrictions.TabIndex = 139
        Me.Pan_Client_Restrictions.Visible = False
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
        'EiFrmTemDspIndCli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.Pan_Client_Restrictions)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblcli_jobbonus)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblcli_jobpen)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Pan_History)
        Me.Controls.Add(Me.lblcli_jobret)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.lblcli_type)
        Me.Controls.Add(Me.lblcou_name)
        Me.Controls.Add(Me.label44)
        Me.Controls.Add(Me.lblcli_profile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_current)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDspIndCli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Client Details"
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_History.ResumeLayout(False)
        Me.Pan_Client_Restrictions.ResumeLayout(False)
        Me.Pan_Client_Restrictions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_current As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblcli_profile As System.Windows.Forms.Label
    Friend WithEvents label44 As System.Windows.Forms.Label
    Friend WithEvents lblcou_name As System.Windows.Forms.Label
    Friend WithEvents lblcli_type As System.Windows.Forms.Label
    Friend WithEvents lblcli_jobret As System.Windows.Forms.Label
    Friend WithEvents label23 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Pan_History As System.Windows.Forms.Panel
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblcli_jobpen As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblcli_jobbonus As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblcli_procrelper As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblcli_procreldesc As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Pan_Client_Restrictions As System.Windows.Forms.Panel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents cli_reldesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_reldesc1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_reldesc2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
