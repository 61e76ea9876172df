<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemSelInv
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemSelInv))
        Me.Dgv_Results = New System.Windows.Forms.DataGridView
        Me.inv_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inv_desc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inv_status_desc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inv_num = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inv_status_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inv_profile = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.LB_Options = New System.Windows.Forms.ListBox
        Me.lblinv_profile = New System.Windows.Forms.Label
        Me.BindingSource_Invh = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGV_Pr = New System.Windows.Forms.DataGridView
        Me.invh_per = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invh_return = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invh_amtinvested = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invh_retvalue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invh_comment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pan_Details = New System.Windows.Forms.Panel
        Me.Cmb_Filter_Status = New System.Windows.Forms.ComboBox
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Invh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Pr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Details.SuspendLayout()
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.inv_name, Me.inv_desc, Me.inv_status_desc, Me.inv_num, Me.inv_status_id, Me.inv_profile})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle5
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(152, 26)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(667, 342)
        Me.Dgv_Results.TabIndex = 2
        '
        'inv_name
        '
        Me.inv_name.DataPropertyName = "inv_name"
        Me.inv_name.HeaderText = "Name"
        Me.inv_name.Name = "inv_name"
        Me.inv_name.ReadOnly = True
        Me.inv_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_name.Width = 250
        '
        'inv_desc
        '
        Me.inv_desc.DataPropertyName = "inv_desc"
        Me.inv_desc.HeaderText = "Description"
        Me.inv_desc.Name = "inv_desc"
        Me.inv_desc.ReadOnly = True
        Me.inv_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_desc.Width = 250
        '
        'inv_status_desc
        '
        Me.inv_status_desc.DataPropertyName = "inv_status_desc"
        Me.inv_status_desc.HeaderText = "Status"
        Me.inv_status_desc.Name = "inv_status_desc"
        Me.inv_status_desc.ReadOnly = True
        Me.inv_status_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_status_desc.Width = 150
        '
        'inv_num
        '
        Me.inv_num.DataPropertyName = "inv_num"
        Me.inv_num.HeaderText = "Number"
        Me.inv_num.Name = "inv_num"
        Me.inv_num.ReadOnly = True
        Me.inv_num.Visible = False
        '
        'inv_status_id
        '
        Me.inv_status_id.DataPropertyName = "inv_status_id"
        Me.inv_status_id.HeaderText = "Status"
        Me.inv_status_id.Name = "inv_status_id"
        Me.inv_status_id.ReadOnly = True
        Me.inv_status_id.Visible = False
        '
        'inv_profile
        '
        Me.inv_profile.DataPropertyName = "inv_profile"
        Me.inv_profile.HeaderText = "Profile"
        Me.inv_profile.Name = "inv_profile"
        Me.inv_profile.ReadOnly = True
        Me.inv_profile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_profile.Visible = False
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'LB_Options
        '
        Me.LB_Options.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options.ForeColor = System.Drawing.Color.Black
        Me.LB_Options.FormattingEnabled = True
        Me.LB_Options.Location = New System.Drawing.Point(152, 372)
        Me.LB_Options.Name = "LB_Options"
        Me.LB_Options.Size = New System.Drawing.Size(250, 17)
        Me.LB_Options.TabIndex = 4
        Me.LB_Options.Visible = False
        '
        'lblinv_profile
        '
        Me.lblinv_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblinv_profile.ForeColor = System.Drawing.Color.Black
        Me.lblinv_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblinv_profile.Location = New System.Drawing.Point(3, 5)
        Me.lblinv_profile.Name = "lblinv_profile"
        Me.lblinv_profile.Size = New System.Drawing.Size(424, 183)
        Me.lblinv_profile.TabIndex = 66
        Me.lblinv_profile.Text = "Profile"
        '
        'BindingSource_Invh
        '
        Me.BindingSource_Invh.AllowNew = False
        Me.BindingSource_Invh.Sort = ""
        '
        'DGV_Pr
        '
        Me.DGV_Pr.AllowUserToAddRows = False
        Me.DGV_Pr.AllowUserToDeleteRows = False
        Me.DGV_Pr.AllowUserToResizeColumns = False
        Me.DGV_Pr.AllowUserToResizeRows = False
        Me.DGV_Pr.AutoGenerateColumns = False
        Me.DGV_Pr.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Pr.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Pr.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_Pr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Pr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.invh_per, Me.invh_return, Me.invh_amtinvested, Me.invh_retvalue, Me.invh_comment})
        Me.DGV_Pr.DataSource = Me.BindingSource_Invh
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Pr.DefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_Pr.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Pr.Location = New System.Drawing.Point(433, 5)
        Me.DGV_Pr.MultiSelect = False
        Me.DGV_Pr.Name = "DGV_Pr"
        Me.DGV_Pr.ReadOnly = True
        Me.DGV_Pr.RowHeadersVisible = False
        Me.DGV_Pr.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Pr.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Pr.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Pr.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Pr.Size = New System.Drawing.Size(538, 250)
        Me.DGV_Pr.TabIndex = 6
        '
        'invh_per
        '
        Me.invh_per.DataPropertyName = "invh_per"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.invh_per.DefaultCellStyle = DataGridViewCellStyle3
        Me.invh_per.HeaderText = "Period"
        Me.invh_per.Name = "invh_per"
        Me.invh_per.ReadOnly = True
        Me.invh_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_per.Width = 45
        '
        'invh_return
        '
        Me.invh_return.DataPropertyName = "invh_return"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "##0.0 \%"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.invh_return.DefaultCellStyle = DataGridViewCellStyle7
        Me.invh_return.HeaderText = "% return to investors"
        Me.invh_return.Name = "invh_return"
        Me.invh_return.ReadOnly = True
        Me.invh_return.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_return.Width = 80
        '
        'invh_amtinvested
        '
        Me.invh_amtinvested.DataPropertyName = "invh_amtinvested"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "###,##0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.invh_amtinvested.DefaultCellStyle = DataGridViewCellStyle8
        Me.invh_amtinvested.HeaderText = "Amount invested"
        Me.invh_amtinvested.Name = "invh_amtinvested"
        Me.invh_amtinvested.ReadOnly = True
        Me.invh_amtinvested.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_amtinvested.Width = 75
        '
        'invh_retvalue
        '
        Me.invh_retvalue.DataPropertyName = "invh_retvalue"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Format = "###,##0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.invh_retvalue.DefaultCellStyle = DataGridViewCellStyle9
        Me.invh_retvalue.HeaderText = "Investment return"
        Me.invh_retvalue.Name = "invh_retvalue"
        Me.invh_retvalue.ReadOnly = True
        Me.invh_retvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_retvalue.Width = 75
        '
        'invh_comment
        '
        Me.invh_comment.DataPropertyName = "invh_comment"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.invh_comment.DefaultCellStyle = DataGridViewCellStyle10
        Me.invh_comment.HeaderText = "Comment"
        Me.invh_comment.Name = "invh_comment"
        Me.invh_comment.ReadOnly = True
        Me.invh_comment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.invh_comment.Width = 245
        '
        'Pan_Details
        '
        Me.Pan_Details.Controls.Add(Me.DGV_Pr)
        Me.Pan_Details.Controls.Add(Me.lblinv_profile)
        Me.Pan_Details.Location = New System.Drawing.Point(5, 403)
        Me.Pan_Details.Name = "Pan_Details"
        Me.Pan_Details.Size = New System.Drawing.Size(977, 260)
        Me.Pan_Details.TabIndex = 171
        Me.Pan_Details.Visible = False
        '
        'Cmb_Filter_Status
        '
        Me.Cmb_Filter_Status.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Status.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Status.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Status.FormattingEnabled = True
        Me.Cmb_Filter_Status.Items.AddRange(New Object() {"[ALL]", "Available", "Unavailable"})
        Me.Cmb_Filter_Status.Location = New System.Drawing.Point(652, 3)
        Me.Cmb_Filter_Status.Name = "Cmb_Filter_Status"
        Me.Cmb_Filter_Status.Size = New System.Drawing.Size(152, 21)
        Me.Cmb_Filter_Status.TabIndex = 0
        '
        'EiFrmTemSelInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(989, 673)
        Me.Controls.Add(Me.Cmb_Filter_Status)
        Me.Controls.Add(Me.Pan_Details)
        Me.Controls.Add(Me.LB_Options)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemSelInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Investment Opportunities"
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Invh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Pr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Details.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents LB_Options As System.Windows.Forms.ListBox
    Friend WithEvents lblinv_profile As System.Windows.Forms.Label
    Friend WithEvents BindingSource_Invh As System.Windows.Forms.BindingSource
    Friend WithEvents DGV_Pr As System.Windows.Forms.DataGridView
    Friend WithEvents Pan_Details As System.Windows.Forms.Panel
    Friend WithEvents inv_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_status_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_status_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_profile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cmb_Filter_Status As System.Windows.Forms.ComboBox
    Friend WithEvents invh_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_return As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_amtinvested As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_retvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invh_comment As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
