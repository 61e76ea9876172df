<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDspAllCou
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDspAllCou))
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.img_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_profile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_subcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Cou = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblcou_profile = New System.Windows.Forms.Label()
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Cou, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.img_id, Me.cou_profile, Me.cou_id, Me.cou_name, Me.cou_subcost})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Cou
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 12)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(301, 610)
        Me.Dgv_Results.TabIndex = 0
        '
        'img_id
        '
        Me.img_id.DataPropertyName = "img_id"
        Me.img_id.HeaderText = "Image"
        Me.img_id.Name = "img_id"
        Me.img_id.ReadOnly = True
        Me.img_id.Visible = False
        '
        'cou_profile
        '
        Me.cou_profile.DataPropertyName = "cou_profile"
        Me.cou_profile.HeaderText = "Profile"
        Me.cou_profile.Name = "cou_profile"
        Me.cou_profile.ReadOnly = True
        Me.cou_profile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_profile.Visible = False
        '
        'cou_id
        '
        Me.cou_id.DataPropertyName = "cou_id"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id.DefaultCellStyle = DataGridViewCellStyle3
        Me.cou_id.HeaderText = "Id"
        Me.cou_id.Name = "cou_id"
        Me.cou_id.ReadOnly = True
        Me.cou_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id.Width = 40
        '
        'cou_name
        '
        Me.cou_name.DataPropertyName = "cou_name"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name.DefaultCellStyle = DataGridViewCellStyle4
        Me.cou_name.HeaderText = "Name"
        Me.cou_name.Name = "cou_name"
        Me.cou_name.ReadOnly = True
        Me.cou_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name.Width = 150
        '
        'cou_subcost
        '
        Me.cou_subcost.DataPropertyName = "cou_subcost"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cou_subcost.DefaultCellStyle = DataGridViewCellStyle5
        Me.cou_subcost.HeaderText = "Subcontactor cost each period"
        Me.cou_subcost.Name = "cou_subcost"
        Me.cou_subcost.ReadOnly = True
        Me.cou_subcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_subcost.Width = 90
        '
        'Bindingsource_Cou
        '
        Me.Bindingsource_Cou.AllowNew = False
        Me.Bindingsource_Cou.Sort = ""
        '
        'lblcou_profile
        '
        Me.lblcou_profile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcou_profile.ForeColor = System.Drawing.Color.Black
        Me.lblcou_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcou_profile.Location = New System.Drawing.Point(319, 92)
        Me.lblcou_profile.Name = "lblcou_profile"
        Me.lblcou_profile.Size = New System.Drawing.Size(551, 530)
        Me.lblcou_profile.TabIndex = 95
        Me.lblcou_profile.Text = "Profile"
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_country_flag.Location = New System.Drawing.Point(772, 12)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(98, 67)
        Me.Pic_country_flag.TabIndex = 101
        Me.Pic_country_flag.TabStop = False
        '
        'EiFrmTemDspAllCou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(882, 641)
        Me.Controls.Add(Me.Pic_country_flag)
        Me.Controls.Add(Me.lblcou_profile)
        Me.Controls.Add(Me.Dgv_Results)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDspAllCou"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Country information"
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Cou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Bindingsource_Cou As System.Windows.Forms.BindingSource
    Friend WithEvents lblcou_profile As System.Windows.Forms.Label
    Friend WithEvents img_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_profile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_subcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pic_country_flag As System.Windows.Forms.PictureBox
End Class
