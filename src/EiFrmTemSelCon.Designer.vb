<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemSelCon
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
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemSelCon))
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.cod_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_bimexperience = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_status_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.img_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_profile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_status_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblcod_profile = New System.Windows.Forms.Label()
        Me.LB_Options = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_search_string = New System.Windows.Forms.TextBox()
        Me.Pan_Details = New System.Windows.Forms.Panel()
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox()
        Me.Cmb_Filter_Status = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Countrys = New System.Windows.Forms.ComboBox()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Details.SuspendLayout()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod_name, Me.cou_name, Me.cod_bimexperience, Me.cod_status_desc, Me.cod_num, Me.img_id, Me.cod_profile, Me.cod_status_id})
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
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 63)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(698, 367)
        Me.Dgv_Results.TabIndex = 6
        '
        'cod_name
        '
        Me.cod_name.DataPropertyName = "cod_name"
        Me.cod_name.HeaderText = "Name"
        Me.cod_name.Name = "cod_name"
        Me.cod_name.ReadOnly = True
        Me.cod_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_name.Width = 200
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
        'cod_bimexperience
        '
        Me.cod_bimexperience.DataPropertyName = "cod_bimexperience"
        Me.cod_bimexperience.HeaderText = "BIM experience"
        Me.cod_bimexperience.Name = "cod_bimexperience"
        Me.cod_bimexperience.ReadOnly = True
        Me.cod_bimexperience.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cod_status_desc
        '
        Me.cod_status_desc.DataPropertyName = "cod_status_desc"
        Me.cod_status_desc.HeaderText = "Status"
        Me.cod_status_desc.Name = "cod_status_desc"
        Me.cod_status_desc.ReadOnly = True
        Me.cod_status_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_status_desc.Width = 250
        '
        'cod_num
        '
        Me.cod_num.DataPropertyName = "cod_num"
        Me.cod_num.HeaderText = "Number"
        Me.cod_num.Name = "cod_num"
        Me.cod_num.ReadOnly = True
        Me.cod_num.Visible = False
        '
        'img_id
        '
        Me.img_id.DataPropertyName = "img_id"
        Me.img_id.HeaderText = "Flag Id"
        Me.img_id.Name = "img_id"
        Me.img_id.ReadOnly = True
        Me.img_id.Visible = False
        '
        'cod_profile
        '
        Me.cod_profile.DataPropertyName = "cod_profile"
        Me.cod_profile.HeaderText = "Profile"
        Me.cod_profile.Name = "cod_profile"
        Me.cod_profile.ReadOnly = True
        Me.cod_profile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_profile.Visible = False
        '
        'cod_status_id
        '
        Me.cod_status_id.DataPropertyName = "cod_status_id"
        Me.cod_status_id.HeaderText = "Status"
        Me.cod_status_id.Name = "cod_status_id"
        Me.cod_status_id.ReadOnly = True
        Me.cod_status_id.Visible = False
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'lblcod_profile
        '
        Me.lblcod_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcod_profile.ForeColor = System.Drawing.Color.Black
        Me.lblcod_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcod_profile.Location = New System.Drawing.Point(3, 5)
        Me.lblcod_profile.Name = "lblcod_profile"
        Me.lblcod_profile.Size = New System.Drawing.Size(615, 171)
        Me.lblcod_profile.TabIndex = 68
        Me.lblcod_profile.Text = "Profile"
        '
        'LB_Options
        '
        Me.LB_Options.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options.ForeColor = System.Drawing.Color.Black
        Me.LB_Options.FormattingEnabled = True
        Me.LB_Options.Location = New System.Drawing.Point(5, 436)
        Me.LB_Options.Name = "LB_Options"
        Me.LB_Options.Size = New System.Drawing.Size(201, 17)
        Me.LB_Options.TabIndex = 8
        Me.LB_Options.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(339, 13)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Display consultants where the profile contains the phrase:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_search_string
        '
        Me.txt_search_string.Location = New System.Drawing.Point(347, 6)
        Me.txt_search_string.Name = "txt_search_string"
        Me.txt_search_string.Size = New System.Drawing.Size(112, 21)
        Me.txt_search_string.TabIndex = 0
        '
        'Pan_Details
        '
        Me.Pan_Details.Controls.Add(Me.lblcod_profile)
        Me.Pan_Details.Controls.Add(Me.Pic_country_flag)
        Me.Pan_Details.Location = New System.Drawing.Point(5, 462)
        Me.Pan_Details.Name = "Pan_Details"
        Me.Pan_Details.Size = New System.Drawing.Size(848, 180)
        Me.Pan_Details.TabIndex = 171
        Me.Pan_Details.Visible = False
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_country_flag.Location = New System.Drawing.Point(624, 5)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(217, 127)
        Me.Pic_country_flag.TabIndex = 93
        Me.Pic_country_flag.TabStop = False
        '
        'Cmb_Filter_Status
        '
        Me.Cmb_Filter_Status.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Status.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Status.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Status.FormattingEnabled = True
        Me.Cmb_Filter_Status.Items.AddRange(New Object() {"[ALL]", "Available", "Unavailable"})
        Me.Cmb_Filter_Status.Location = New System.Drawing.Point(435, 40)
        Me.Cmb_Filter_Status.Name = "Cmb_Filter_Status"
        Me.Cmb_Filter_Status.Size = New System.Drawing.Size(250, 21)
        Me.Cmb_Filter_Status.TabIndex = 4
        '
        'Cmb_Filter_Countrys
        '
        Me.Cmb_Filter_Countrys.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Countrys.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Countrys.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Countrys.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Countrys.FormattingEnabled = True
        Me.Cmb_Filter_Countrys.Items.AddRange(New Object() {"[ALL]"})
        Me.Cmb_Filter_Countrys.Location = New System.Drawing.Point(205, 40)
        Me.Cmb_Filter_Countrys.Name = "Cmb_Filter_Countrys"
        Me.Cmb_Filter_Countrys.Size = New System.Drawing.Size(130, 21)
        Me.Cmb_Filter_Countrys.TabIndex = 2
        '
        'EiFrmTemSelCon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 655)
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
        Me.Name = "EiFrmTemSelCon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Available Consultants"
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Details.ResumeLayout(False)
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents lblcod_profile As System.Windows.Forms.Label
    Friend WithEvents LB_Options As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_search_string As System.Windows.Forms.TextBox
    Friend WithEvents Pan_Details As System.Windows.Forms.Panel
    Friend WithEvents Pic_country_flag As System.Windows.Forms.PictureBox
    Friend WithEvents cod_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_bimexperience As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_status_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents img_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_profile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_status_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cmb_Filter_Status As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Countrys As System.Windows.Forms.ComboBox
End Class
