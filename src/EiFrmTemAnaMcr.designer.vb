<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaMcr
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
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle52 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaMcr))
        Me.Bindingsource_Tmcr = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.tmcr_cat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tmcr_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tmcr_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tmcr_subcat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tmcr_nature = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tmcr_tutorialid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Help = New System.Windows.Forms.Panel()
        Me.Pan_Format = New System.Windows.Forms.Panel()
        Me.Rad_Pow = New System.Windows.Forms.RadioButton()
        Me.Rad_Pdf = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Btn_View_Help = New System.Windows.Forms.Button()
        Me.lbltmcr_desc = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Cmb_Filter_Category = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Period = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Job = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Sub_Category = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Nature = New System.Windows.Forms.ComboBox()
        Me.lbl_click_on_line = New System.Windows.Forms.Label()
        CType(Me.Bindingsource_Tmcr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Help.SuspendLayout()
        Me.Pan_Format.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bindingsource_Tmcr
        '
        Me.Bindingsource_Tmcr.AllowNew = False
        Me.Bindingsource_Tmcr.Sort = ""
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
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.Dgv_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tmcr_cat, Me.tmcr_per, Me.per_status, Me.per_yearqtr, Me.joo_jobnum, Me.cou_id, Me.tmcr_desc, Me.tmcr_subcat, Me.tmcr_nature, Me.tmcr_tutorialid})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Tmcr
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle50
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 59)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.RowTemplate.Height = 44
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(982, 451)
        Me.Dgv_Results.TabIndex = 14
        '
        'tmcr_cat
        '
        Me.tmcr_cat.DataPropertyName = "tmcr_cat"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tmcr_cat.DefaultCellStyle = DataGridViewCellStyle48
        Me.tmcr_cat.HeaderText = "Category"
        Me.tmcr_cat.Name = "tmcr_cat"
        Me.tmcr_cat.ReadOnly = True
        Me.tmcr_cat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tmcr_cat.Width = 65
        '
        'tmcr_per
        '
        Me.tmcr_per.DataPropertyName = "tmcr_per"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tmcr_per.DefaultCellStyle = DataGridViewCellStyle49
        Me.tmcr_per.HeaderText = "Period"
        Me.tmcr_per.Name = "tmcr_per"
        Me.tmcr_per.ReadOnly = True
        Me.tmcr_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tmcr_per.Width = 55
        '
        'per_status
        '
        Me.per_status.DataPropertyName = "per_status"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status.DefaultCellStyle = DataGridViewCellStyle1
        Me.per_status.HeaderText = "Status"
        Me.per_status.Name = "per_status"
        Me.per_status.ReadOnly = True
        Me.per_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status.Width = 80
        '
        'per_yearqtr
        '
        Me.per_yearqtr.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr.DefaultCellStyle = DataGridViewCellStyle2
        Me.per_yearqtr.HeaderText = "Year/qtr"
        Me.per_yearqtr.Name = "per_yearqtr"
        Me.per_yearqtr.ReadOnly = True
        Me.per_yearqtr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr.Width = 70
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "###"
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle3
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum.Width = 55
        '
        'cou_id
        '
        Me.cou_id.DataPropertyName = "cou_id"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id.DefaultCellStyle = DataGridViewCellStyle4
        Me.cou_id.HeaderText = "Country"
        Me.cou_id.Name = "cou_id"
        Me.cou_id.ReadOnly = True
        Me.cou_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id.Width = 60
        '
        'tmcr_desc
        '
        Me.tmcr_desc.DataPropertyName = "tmcr_desc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tmcr_desc.DefaultCellStyle = DataGridViewCellStyle5
        Me.tmcr_desc.HeaderText = "Comment"
        Me.tmcr_desc.Name = "tmcr_desc"
        Me.tmcr_desc.ReadOnly = True
        Me.tmcr_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tmcr_desc.Width = 350
        '
        'tmcr_subcat
        '
        Me.tmcr_subcat.DataPropertyName = "tmcr_subcat"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tmcr_subcat.DefaultCellStyle = DataGridViewCellStyle6
        Me.tmcr_subcat.HeaderText = "Sub Category"
        Me.tmcr_subcat.Name = "tmcr_subcat"
        Me.tmcr_subcat.ReadOnly = True
        Me.tmcr_subcat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tmcr_subcat.Width = 130
        '
        'tmcr_nature
        '
        Me.tmcr_nature.DataPropertyName = "tmcr_nature"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tmcr_nature.DefaultCellStyle = DataGridViewCellStyle52
        Me.tmcr_nature.HeaderText = "Nature"
        Me.tmcr_nature.Name = "tmcr_nature"
        Me.tmcr_nature.ReadOnly = True
        Me.tmcr_nature.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tmcr_tutorialid
        '
        Me.tmcr_tutorialid.DataPropertyName = "tmcr_tutorialid"
        Me.tmcr_tutorialid.HeaderText = "Tutorial Id"
        Me.tmcr_tutorialid.Name = "tmcr_tutorialid"
        Me.tmcr_tutorialid.ReadOnly = True
        Me.tmcr_tutorialid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tmcr_tutorialid.Visible = False
        '
        'Pan_Help
        '
        Me.Pan_Help.Controls.Add(Me.Pan_Format)
        Me.Pan_Help.Controls.Add(Me.Btn_View_Help)
        Me.Pan_Help.Controls.Add(Me.lbltmcr_desc)
        Me.Pan_Help.Controls.Add(Me.Label13)
        Me.Pan_Help.Location = New System.Drawing.Point(5, 518)
        Me.Pan_Help.Name = "Pan_Help"
        Me.Pan_Help.Size = New System.Drawing.Size(984, 131)
        Me.Pan_Help.TabIndex = 171
        Me.Pan_Help.Visible = False
        '
        'Pan_Format
        '
        Me.Pan_Format.Controls.Add(Me.Rad_Pow)
        Me.Pan_Format.Controls.Add(Me.Rad_Pdf)
        Me.Pan_Format.Controls.Add(Me.Label1)
        Me.Pan_Format.Controls.Add(Me.ListBox1)
        Me.Pan_Format.Controls.Add(Me.ListBox2)
        Me.Pan_Format.Location = New System.Drawing.Point(89, 58)
        Me.Pan_Format.Name = "Pan_Format"
        Me.Pan_Format.Size = New System.Drawing.Size(446, 40)
        Me.Pan_Format.TabIndex = 317
        '
        'Rad_Pow
        '
        Me.Rad_Pow.AutoSize = True
        Me.Rad_Pow.Location = New System.Drawing.Point(296, 18)
        Me.Rad_Pow.Name = "Rad_Pow"
        Me.Rad_Pow.Size = New System.Drawing.Size(147, 17)
        Me.Rad_Pow.TabIndex = 322
        Me.Rad_Pow.Text = "Powerpoint slideshow"
        Me.Rad_Pow.UseVisualStyleBackColor = True
        '
        'Rad_Pdf
        '
        Me.Rad_Pdf.AutoSize = True
        Me.Rad_Pdf.Checked = True
        Me.Rad_Pdf.Location = New System.Drawing.Point(296, 0)
        Me.Rad_Pdf.Name = "Rad_Pdf"
        Me.Rad_Pdf.Size = New System.Drawing.Size(47, 17)
        Me.Rad_Pdf.TabIndex = 321
        Me.Rad_Pdf.TabStop = True
        Me.Rad_Pdf.Text = "PDF"
        Me.Rad_Pdf.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(287, 13)
        Me.Label1.TabIndex = 316
        Me.Label1.Text = "Choose the format you require for the help"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Btn_View_Help
        '
        Me.Btn_View_Help.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_View_Help.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_View_Help.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_View_Help.Location = New System.Drawing.Point(387, 105)
        Me.Btn_View_Help.Name = "Btn_View_Help"
        Me.Btn_View_Help.Size = New System.Drawing.Size(86, 20)
        Me.Btn_View_Help.TabIndex = 16
        Me.Btn_View_Help.Text = "View Help"
        Me.Btn_View_Help.UseVisualStyleBackColor = False
        '
        'lbltmcr_desc
        '
        Me.lbltmcr_desc.ForeColor = System.Drawing.Color.Black
        Me.lbltmcr_desc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbltmcr_desc.Location = New System.Drawing.Point(387, 8)
        Me.lbltmcr_desc.Name = "lbltmcr_desc"
        Me.lbltmcr_desc.Size = New System.Drawing.Size(380, 44)
        Me.lbltmcr_desc.TabIndex = 310
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(125, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(256, 13)
        Me.Label13.TabIndex = 308
        Me.Label13.Text = "HELP IS AVAILABLE FOR THE COMMENT"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cmb_Filter_Category
        '
        Me.Cmb_Filter_Category.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Category.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Category.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Category.FormattingEnabled = True
        Me.Cmb_Filter_Category.Location = New System.Drawing.Point(5, 36)
        Me.Cmb_Filter_Category.Name = "Cmb_Filter_Category"
        Me.Cmb_Filter_Category.Size = New System.Drawing.Size(65, 21)
        Me.Cmb_Filter_Category.TabIndex = 0
        '
        'Cmb_Filter_Period
        '
        Me.Cmb_Filter_Period.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Period.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Period.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Period.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Period.FormattingEnabled = True
        Me.Cmb_Filter_Period.Location = New System.Drawing.Point(71, 36)
        Me.Cmb_Filter_Period.Name = "Cmb_Filter_Period"
        Me.Cmb_Filter_Period.Size = New System.Drawing.Size(56, 21)
        Me.Cmb_Filter_Period.TabIndex = 2
        '
        'Cmb_Filter_Job
        '
        Me.Cmb_Filter_Job.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Job.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Job.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Job.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Job.FormattingEnabled = True
        Me.Cmb_Filter_Job.Location = New System.Drawing.Point(274, 36)
        Me.Cmb_Filter_Job.Name = "Cmb_Filter_Job"
        Me.Cmb_Filter_Job.Size = New System.Drawing.Size(58, 21)
        Me.Cmb_Filter_Job.TabIndex = 4
        '
        'Cmb_Filter_Sub_Category
        '
        Me.Cmb_Filter_Sub_Category.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Sub_Category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Sub_Category.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Sub_Category.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Sub_Category.FormattingEnabled = True
        Me.Cmb_Filter_Sub_Category.Location = New System.Drawing.Point(740, 36)
        Me.Cmb_Filter_Sub_Category.Name = "Cmb_Filter_Sub_Category"
        Me.Cmb_Filter_Sub_Category.Size = New System.Drawing.Size(133, 21)
        Me.Cmb_Filter_Sub_Category.TabIndex = 8
        '
        'Cmb_Filter_Nature
        '
        Me.Cmb_Filter_Nature.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Nature.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Nature.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Nature.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Nature.FormattingEnabled = True
        Me.Cmb_Filter_Nature.Location = New System.Drawing.Point(873, 36)
        Me.Cmb_Filter_Nature.Name = "Cmb_Filter_Nature"
        Me.Cmb_Filter_Nature.Size = New System.Drawing.Size(100, 21)
        Me.Cmb_Filter_Nature.TabIndex = 10
        '
        'lbl_click_on_line
        '
        Me.lbl_click_on_line.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_click_on_line.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_click_on_line.Location = New System.Drawing.Point(2, 9)
        Me.lbl_click_on_line.Name = "lbl_click_on_line"
        Me.lbl_click_on_line.Size = New System.Drawing.Size(521, 17)
        Me.lbl_click_on_line.TabIndex = 311
        Me.lbl_click_on_line.Text = "CLICK ON A REPORT LINE TO SEE IF ADDITIONAL HELP IS AVAILABLE"
        Me.lbl_click_on_line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_click_on_line.UseMnemonic = False
        '
        'EiFrmTemAnaMcr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_click_on_line)
        Me.Controls.Add(Me.Cmb_Filter_Nature)
        Me.Controls.Add(Me.Cmb_Filter_Sub_Category)
        Me.Controls.Add(Me.Cmb_Filter_Job)
        Me.Controls.Add(Me.Cmb_Filter_Period)
        Me.Controls.Add(Me.Cmb_Filter_Category)
        Me.Controls.Add(Me.Pan_Help)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaMcr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Management Consultants Report"
        CType(Me.Bindingsource_Tmcr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Help.ResumeLayout(False)
        Me.Pan_Help.PerformLayout()
        Me.Pan_Format.ResumeLayout(False)
        Me.Pan_Format.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Tmcr As System.Windows.Forms.BindingSource
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Pan_Help As System.Windows.Forms.Panel
    Friend WithEvents Cmb_Filter_Category As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Period As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Job As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Sub_Category As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Nature As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_click_on_line As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbltmcr_desc As System.Windows.Forms.Label
    Friend WithEvents Btn_View_Help As System.Windows.Forms.Button
    Friend WithEvents Pan_Format As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Rad_Pow As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_Pdf As System.Windows.Forms.RadioButton
    Friend WithEvents tmcr_cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tmcr_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_yearqtr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tmcr_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tmcr_subcat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tmcr_nature As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tmcr_tutorialid As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
