<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemSelPrj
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemSelPrj))
        Me.txt_search_string = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LB_Options = New System.Windows.Forms.ListBox()
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.prd_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_qualifications = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_salary = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_status_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.img_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_profile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_status_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox()
        Me.Pan_Details = New System.Windows.Forms.Panel()
        Me.lblprd_profile = New System.Windows.Forms.Label()
        Me.Cmb_Filter_Countrys = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Status = New System.Windows.Forms.ComboBox()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Details.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_search_string
        '
        Me.txt_search_string.Location = New System.Drawing.Point(383, 3)
        Me.txt_search_string.Name = "txt_search_string"
        Me.txt_search_string.Size = New System.Drawing.Size(112, 21)
        Me.txt_search_string.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(376, 13)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "Display project managers where the profile contains the phrase:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_Options
        '
        Me.LB_Options.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options.ForeColor = System.Drawing.Color.Black
        Me.LB_Options.FormattingEnabled = True
        Me.LB_Options.Location = New System.Drawing.Point(5, 461)
        Me.LB_Options.Name = "LB_Options"
        Me.LB_Options.Size = New System.Drawing.Size(251, 17)
        Me.LB_Options.TabIndex = 8
        Me.LB_Options.Visible = False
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.prd_name, Me.cou_name, Me.prd_age, Me.prd_qualifications, Me.prd_salary, Me.prd_status_desc, Me.prd_num, Me.img_id, Me.prd_profile, Me.prd_status_id})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 60)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(972, 396)
        Me.Dgv_Results.TabIndex = 6
        '
        'prd_name
        '
        Me.prd_name.DataPropertyName = "prd_name"
        Me.prd_name.HeaderText = "Name"
        Me.prd_name.Name = "prd_name"
        Me.prd_name.ReadOnly = True
        Me.prd_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_name.Width = 120
        '
        'cou_name
        '
        Me.cou_name.DataPropertyName = "cou_name"
        Me.cou_name.HeaderText = "Base country"
        Me.cou_name.Name = "cou_name"
        Me.cou_name.ReadOnly = True
        Me.cou_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name.Width = 130
        '
        'prd_age
        '
        Me.prd_age.DataPropertyName = "prd_age"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.prd_age.DefaultCellStyle = DataGridViewCellStyle3
        Me.prd_age.HeaderText = "Age"
        Me.prd_age.Name = "prd_age"
        Me.prd_age.ReadOnly = True
        Me.prd_age.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_age.Width = 30
        '
        'prd_qualifications
        '
        Me.prd_qualifications.DataPropertyName = "prd_qualifications"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.prd_qualifications.DefaultCellStyle = DataGridViewCellStyle4
        Me.prd_qualifications.HeaderText = "Qualifications"
        Me.prd_qualifications.Name = "prd_qualifications"
        Me.prd_qualifications.ReadOnly = True
        Me.prd_qualifications.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_qualifications.Width = 250
        '
        'prd_salary
        '
        Me.prd_salary.DataPropertyName = "prd_salary"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.prd_salary.DefaultCellStyle = DataGridViewCellStyle5
        Me.prd_salary.HeaderText = "Annual salary"
        Me.prd_salary.Name = "prd_salary"
        Me.prd_salary.ReadOnly = True
        Me.prd_salary.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_salary.Width = 55
        '
        'prd_status_desc
        '
        Me.prd_status_desc.DataPropertyName = "prd_status_desc"
        Me.prd_status_desc.HeaderText = "Status"
        Me.prd_status_desc.Name = "prd_status_desc"
        Me.prd_status_desc.ReadOnly = True
        Me.prd_status_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_status_desc.Width = 370
        '
        'prd_num
        '
        Me.prd_num.DataPropertyName = "prd_num"
        Me.prd_num.HeaderText = "Number"
        Me.prd_num.Name = "prd_num"
        Me.prd_num.ReadOnly = True
        Me.prd_num.Visible = False
        '
        'img_id
        '
        Me.img_id.DataPropertyName = "img_id"
        Me.img_id.HeaderText = "Flag Id"
        Me.img_id.Name = "img_id"
        Me.img_id.ReadOnly = True
        Me.img_id.Visible = False
        '
        'prd_profile
        '
        Me.prd_profile.DataPropertyName = "prd_profile"
        Me.prd_profile.HeaderText = "Profile"
        Me.prd_profile.Name = "prd_profile"
        Me.prd_profile.ReadOnly = True
        Me.prd_profile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_profile.Visible = False
        '
        'prd_status_id
        '
        Me.prd_status_id.DataPropertyName = "prd_status_id"
        Me.prd_status_id.HeaderText = "Status"
        Me.prd_status_id.Name = "prd_status_id"
        Me.prd_status_id.ReadOnly = True
        Me.prd_status_id.Visible = False
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_country_flag.Location = New System.Drawing.Point(756, 5)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(217, 127)
        Me.Pic_country_flag.TabIndex = 99
        Me.Pic_country_flag.TabStop = False
        '
        'Pan_Details
        '
        Me.Pan_Details.Controls.Add(Me.lblprd_profile)
        Me.Pan_Details.Controls.Add(Me.Pic_country_flag)
        Me.Pan_Details.Location = New System.Drawing.Point(5, 483)
        Me.Pan_Details.Name = "Pan_Details"
        Me.Pan_Details.Size = New System.Drawing.Size(977, 164)
        Me.Pan_Details.TabIndex = 170
        Me.Pan_Details.Visible = False
        '
        'lblprd_profile
        '
        Me.lblprd_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_profile.ForeColor = System.Drawing.Color.Black
        Me.lblprd_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_profile.Location = New System.Drawing.Point(3, 5)
        Me.lblprd_profile.Name = "lblprd_profile"
        Me.lblprd_profile.Size = New System.Drawing.Size(747, 154)
        Me.lblprd_profile.TabIndex = 100
        Me.lblprd_profile.Text = "Profile"
        '
        'Cmb_Filter_Countrys
        '
        Me.Cmb_Filter_Countrys.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Countrys.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Countrys.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Countrys.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Countrys.FormattingEnabled = True
        Me.Cmb_Filter_Countrys.Items.AddRange(New Object() {"[ALL]"})
        Me.Cmb_Filter_Countrys.Location = New System.Drawing.Point(127, 37)
        Me.Cmb_Filter_Countrys.Name = "Cmb_Filter_Countrys"
        Me.Cmb_Filter_Countrys.Size = New System.Drawing.Size(130, 21)
        Me.Cmb_Filter_Countrys.TabIndex = 2
        '
        'Cmb_Filter_Status
        '
        Me.Cmb_Filter_Status.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Status.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Status.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Status.FormattingEnabled = True
        Me.Cmb_Filter_Status.Items.AddRange(New Object() {"[ALL]", "Available", "Unavailable"})
        Me.Cmb_Filter_Status.Location = New System.Drawing.Point(590, 37)
        Me.Cmb_Filter_Status.Name = "Cmb_Filter_Status"
        Me.Cmb_Filter_Status.Size = New System.Drawing.Size(373, 21)
        Me.Cmb_Filter_Status.TabIndex = 4
        '
        'EiFrmTemSelPrj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(991, 655)
        Me.Controls.Add(Me.Cmb_Filter_Countrys)
        Me.Controls.Add(Me.Cmb_Filter_Status)
        Me.Controls.Add(Me.Pan_Details)
        Me.Controls.Add(Me.txt_search_string)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LB_Options)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemSelPrj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Project Manager Recruitment Agency"
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Details.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Pic_country_flag As System.Windows.Forms.PictureBox
    Friend WithEvents txt_search_string As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_Options As System.Windows.Forms.ListBox
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Pan_Details As System.Windows.Forms.Panel
    Friend WithEvents lblprd_profile As System.Windows.Forms.Label
    Friend WithEvents prd_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_qualifications As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_salary As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_status_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents img_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_profile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_status_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cmb_Filter_Countrys As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Status As System.Windows.Forms.ComboBox
End Class
