<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDspIndCon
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDspIndCon))
        Me.lbl_current = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblcod_profile = New System.Windows.Forms.Label()
        Me.lblcou_name = New System.Windows.Forms.Label()
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox()
        Me.lbl_bimexperience = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.Pan_History = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobstatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_sectorexpertiseaffbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_bimexpertiseaffbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_joblocaffbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchgbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_not_used_before = New System.Windows.Forms.Label()
        Me.Pan_Not_Used_Before = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_History.SuspendLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Not_Used_Before.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_current
        '
        Me.lbl_current.AutoSize = True
        Me.lbl_current.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_current.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_current.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_current.Location = New System.Drawing.Point(15, 9)
        Me.lbl_current.Name = "lbl_current"
        Me.lbl_current.Size = New System.Drawing.Size(91, 13)
        Me.lbl_current.TabIndex = 54
        Me.lbl_current.Text = "CONSULTANT"
        Me.lbl_current.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(45, 28)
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
        Me.Label1.Location = New System.Drawing.Point(58, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Profile:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcod_profile
        '
        Me.lblcod_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcod_profile.ForeColor = System.Drawing.Color.Black
        Me.lblcod_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcod_profile.Location = New System.Drawing.Point(112, 46)
        Me.lblcod_profile.Name = "lblcod_profile"
        Me.lblcod_profile.Size = New System.Drawing.Size(711, 180)
        Me.lblcod_profile.TabIndex = 58
        '
        'lblcou_name
        '
        Me.lblcou_name.AutoSize = True
        Me.lblcou_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcou_name.ForeColor = System.Drawing.Color.Black
        Me.lblcou_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcou_name.Location = New System.Drawing.Point(112, 28)
        Me.lblcou_name.Name = "lblcou_name"
        Me.lblcou_name.Size = New System.Drawing.Size(11, 13)
        Me.lblcou_name.TabIndex = 60
        Me.lblcou_name.Text = " "
        Me.lblcou_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_country_flag.Location = New System.Drawing.Point(833, 9)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(98, 67)
        Me.Pic_country_flag.TabIndex = 100
        Me.Pic_country_flag.TabStop = False
        '
        'lbl_bimexperience
        '
        Me.lbl_bimexperience.AutoSize = True
        Me.lbl_bimexperience.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_bimexperience.ForeColor = System.Drawing.Color.Black
        Me.lbl_bimexperience.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_bimexperience.Location = New System.Drawing.Point(112, 230)
        Me.lbl_bimexperience.Name = "lbl_bimexperience"
        Me.lbl_bimexperience.Size = New System.Drawing.Size(11, 13)
        Me.lbl_bimexperience.TabIndex = 102
        Me.lbl_bimexperience.Text = " "
        Me.lbl_bimexperience.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.label23.ForeColor = System.Drawing.Color.Black
        Me.label23.Location = New System.Drawing.Point(5, 230)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(101, 13)
        Me.label23.TabIndex = 101
        Me.label23.Text = "BIM experience:"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_History
        '
        Me.Pan_History.Controls.Add(Me.Label42)
        Me.Pan_History.Controls.Add(Me.Label4)
        Me.Pan_History.Controls.Add(Me.ListBox3)
        Me.Pan_History.Controls.Add(Me.ListBox4)
        Me.Pan_History.Controls.Add(Me.Dgv_Results)
        Me.Pan_History.Location = New System.Drawing.Point(5, 287)
        Me.Pan_History.Name = "Pan_History"
        Me.Pan_History.Size = New System.Drawing.Size(815, 347)
        Me.Pan_History.TabIndex = 120
        Me.Pan_History.Visible = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(3, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(320, 15)
        Me.Label42.TabIndex = 124
        Me.Label42.Text = "Where used"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(325, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(464, 15)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "Factors affecting build costs"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_disp, Me.cou_id_job, Me.joo_sectdesc, Me.ad_jobstatus, Me.joo_bimmodelused, Me.ad_sectorexpertiseaffbldcost, Me.ad_bimexpertiseaffbldcost, Me.ad_joblocaffbldcost, Me.ad_perchgbldcost})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle6
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(3, 17)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(802, 322)
        Me.Dgv_Results.TabIndex = 126
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle2
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 30
        '
        'cou_id_job
        '
        Me.cou_id_job.DataPropertyName = "cou_id_job"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_id_job.DefaultCellStyle = DataGridViewCellStyle3
        Me.cou_id_job.HeaderText = "In"
        Me.cou_id_job.Name = "cou_id_job"
        Me.cou_id_job.ReadOnly = True
        Me.cou_id_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_job.Width = 30
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle4
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'ad_jobstatus
        '
        Me.ad_jobstatus.DataPropertyName = "ad_jobstatus"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jobstatus.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_jobstatus.HeaderText = "Status"
        Me.ad_jobstatus.Name = "ad_jobstatus"
        Me.ad_jobstatus.ReadOnly = True
        Me.ad_jobstatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobstatus.Width = 80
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
        'ad_sectorexpertiseaffbldcost
        '
        Me.ad_sectorexpertiseaffbldcost.DataPropertyName = "ad_sectorexpertiseaffbldcost"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_sectorexpertiseaffbldcost.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_sectorexpertiseaffbldcost.HeaderText = "Expertise in sector"
        Me.ad_sectorexpertiseaffbldcost.Name = "ad_sectorexpertiseaffbldcost"
        Me.ad_sectorexpertiseaffbldcost.ReadOnly = True
        Me.ad_sectorexpertiseaffbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_sectorexpertiseaffbldcost.Width = 135
        '
        'ad_bimexpertiseaffbldcost
        '
        Me.ad_bimexpertiseaffbldcost.DataPropertyName = "ad_bimexpertiseaffbldcost"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_bimexpertiseaffbldcost.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_bimexpertiseaffbldcost.HeaderText = "BIM experience"
        Me.ad_bimexpertiseaffbldcost.Name = "ad_bimexpertiseaffbldcost"
        Me.ad_bimexpertiseaffbldcost.ReadOnly = True
        Me.ad_bimexpertiseaffbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bimexpertiseaffbldcost.Width = 135
        '
        'ad_joblocaffbldcost
        '
        Me.ad_joblocaffbldcost.DataPropertyName = "ad_joblocaffbldcost"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_joblocaffbldcost.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_joblocaffbldcost.HeaderText = "Location"
        Me.ad_joblocaffbldcost.Name = "ad_joblocaffbldcost"
        Me.ad_joblocaffbldcost.ReadOnly = True
        Me.ad_joblocaffbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_joblocaffbldcost.Width = 135
        '
        'ad_perchgbldcost
        '
        Me.ad_perchgbldcost.DataPropertyName = "ad_perchgbldcost"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_perchgbldcost.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_perchgbldcost.HeaderText = "% change so far"
        Me.ad_perchgbldcost.Name = "ad_perchgbldcost"
        Me.ad_perchgbldcost.ReadOnly = True
        Me.ad_perchgbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchgbldcost.Width = 60
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'lbl_not_used_before
        '
        Me.lbl_not_used_before.AutoSize = True
        Me.lbl_not_used_before.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_not_used_before.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_not_used_before.Location = New System.Drawing.Point(3, 0)
        Me.lbl_not_used_before.Name = "lbl_not_used_before"
        Me.lbl_not_used_before.Size = New System.Drawing.Size(286, 18)
        Me.lbl_not_used_before.TabIndex = 125
        Me.lbl_not_used_before.Text = "XXXX has not been used before"
        Me.lbl_not_used_before.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Not_Used_Before
        '
        Me.Pan_Not_Used_Before.Controls.Add(Me.lbl_not_used_before)
        Me.Pan_Not_Used_Before.Location = New System.Drawing.Point(15, 287)
        Me.Pan_Not_Used_Before.Name = "Pan_Not_Used_Before"
        Me.Pan_Not_Used_Before.Size = New System.Drawing.Size(373, 28)
        Me.Pan_Not_Used_Before.TabIndex = 126
        Me.Pan_Not_Used_Before.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(5, 267)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(815, 17)
        Me.Label8.TabIndex = 127
        Me.Label8.Text = "HISTORY WITH THE COMPANY"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EiFrmTemDspIndCon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(942, 646)
        Me.Controls.Add(Me.Pan_History)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_bimexperience)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.Pan_Not_Used_Before)
        Me.Controls.Add(Me.Pic_country_flag)
        Me.Controls.Add(Me.lblcou_name)
        Me.Controls.Add(Me.lblcod_profile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_current)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDspIndCon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Consultant Details"
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_History.ResumeLayout(False)
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Not_Used_Before.ResumeLayout(False)
        Me.Pan_Not_Used_Before.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_current As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblcod_profile As System.Windows.Forms.Label
    Friend WithEvents lblcou_name As System.Windows.Forms.Label
    Friend WithEvents Pic_country_flag As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_bimexperience As System.Windows.Forms.Label
    Friend WithEvents label23 As System.Windows.Forms.Label
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Pan_History As System.Windows.Forms.Panel
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents lbl_not_used_before As System.Windows.Forms.Label
    Friend WithEvents Pan_Not_Used_Before As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jobstatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_sectorexpertiseaffbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_bimexpertiseaffbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_joblocaffbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_perchgbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
