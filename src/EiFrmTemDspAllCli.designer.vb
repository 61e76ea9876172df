<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDspAllCli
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDspAllCli))
        Me.Dgv_Results = New System.Windows.Forms.DataGridView
        Me.Bindingsource_Cli = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblcli_profile = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Cmb_Filter_Countrys = New System.Windows.Forms.ComboBox
        Me.Cmb_Filter_Restrictions = New System.Windows.Forms.ComboBox
        Me.cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.img_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_profile = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cou_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.current_relationship = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_procrelper = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.from_per = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_procreldesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_jobret = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_jobpen = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_jobbonus = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Cli, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Dgv_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cli_name, Me.img_id, Me.cli_profile, Me.cou_name, Me.cli_type, Me.current_relationship, Me.cli_procrelper, Me.from_per, Me.cli_procreldesc, Me.cli_jobret, Me.cli_jobpen, Me.cli_jobbonus})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Cli
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle9
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(12, 51)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(917, 470)
        Me.Dgv_Results.TabIndex = 4
        '
        'Bindingsource_Cli
        '
        Me.Bindingsource_Cli.AllowNew = False
        Me.Bindingsource_Cli.Sort = ""
        '
        'lblcli_profile
        '
        Me.lblcli_profile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcli_profile.ForeColor = System.Drawing.Color.Black
        Me.lblcli_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcli_profile.Location = New System.Drawing.Point(9, 529)
        Me.lblcli_profile.Name = "lblcli_profile"
        Me.lblcli_profile.Size = New System.Drawing.Size(918, 140)
        Me.lblcli_profile.TabIndex = 95
        Me.lblcli_profile.Text = "Profile"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(552, 34)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(151, 15)
        Me.Label42.TabIndex = 116
        Me.Label42.Text = "Procurement restrictions"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(705, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 15)
        Me.Label1.TabIndex = 117
        Me.Label1.Text = "Payment terms"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_Filter_Countrys
        '
        Me.Cmb_Filter_Countrys.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Countrys.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Countrys.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Countrys.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Countrys.FormattingEnabled = True
        Me.Cmb_Filter_Countrys.Items.AddRange(New Object() {"[ALL]"})
        Me.Cmb_Filter_Countrys.Location = New System.Drawing.Point(204, 8)
        Me.Cmb_Filter_Countrys.Name = "Cmb_Filter_Countrys"
        Me.Cmb_Filter_Countrys.Size = New System.Drawing.Size(147, 21)
        Me.Cmb_Filter_Countrys.TabIndex = 0
        '
        'Cmb_Filter_Restrictions
        '
        Me.Cmb_Filter_Restrictions.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Restrictions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Restrictions.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Restrictions.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Restrictions.FormattingEnabled = True
        Me.Cmb_Filter_Restrictions.Items.AddRange(New Object() {"[ALL]", "Where restrictions apply"})
        Me.Cmb_Filter_Restrictions.Location = New System.Drawing.Point(553, 8)
        Me.Cmb_Filter_Restrictions.Name = "Cmb_Filter_Restrictions"
        Me.Cmb_Filter_Restrictions.Size = New System.Drawing.Size(149, 21)
        Me.Cmb_Filter_Restrictions.TabIndex = 2
        '
        'cli_name
        '
        Me.cli_name.DataPropertyName = "cli_name"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_name.DefaultCellStyle = DataGridViewCellStyle10
        Me.cli_name.HeaderText = "Name"
        Me.cli_name.Name = "cli_name"
        Me.cli_name.ReadOnly = True
        Me.cli_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name.Width = 190
        '
        'img_id
        '
        Me.img_id.DataPropertyName = "img_id"
        Me.img_id.HeaderText = "Image"
        Me.img_id.Name = "img_id"
        Me.img_id.ReadOnly = True
        Me.img_id.Visible = False
        '
        'cli_profile
        '
        Me.cli_profile.DataPropertyName = "cli_profile"
        Me.cli_profile.HeaderText = "Profile"
        Me.cli_profile.Name = "cli_profile"
        Me.cli_profile.ReadOnly = True
        Me.cli_profile.Visible = False
        '
        'cou_name
        '
        Me.cou_name.DataPropertyName = "cou_name"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name.DefaultCellStyle = DataGridViewCellStyle11
        Me.cou_name.HeaderText = "Base country"
        Me.cou_name.Name = "cou_name"
        Me.cou_name.ReadOnly = True
        Me.cou_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name.Width = 150
        '
        'cli_type
        '
        Me.cli_type.DataPropertyName = "cli_type"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_type.DefaultCellStyle = DataGridViewCellStyle12
        Me.cli_type.HeaderText = "Type"
        Me.cli_type.Name = "cli_type"
        Me.cli_type.ReadOnly = True
        Me.cli_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'current_relationship
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.current_relationship.DefaultCellStyle = DataGridViewCellStyle13
        Me.current_relationship.HeaderText = "Current relationship"
        Me.current_relationship.Name = "current_relationship"
        Me.current_relationship.ReadOnly = True
        Me.current_relationship.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cli_procrelper
        '
        Me.cli_procrelper.DataPropertyName = "cli_procrelper"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_procrelper.DefaultCellStyle = DataGridViewCellStyle14
        Me.cli_procrelper.HeaderText = "From period"
        Me.cli_procrelper.Name = "cli_procrelper"
        Me.cli_procrelper.ReadOnly = True
        Me.cli_procrelper.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_procrelper.Visible = False
        Me.cli_procrelper.Width = 50
        '
        'from_per
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.from_per.DefaultCellStyle = DataGridViewCellStyle15
        Me.from_per.HeaderText = "From period"
        Me.from_per.Name = "from_per"
        Me.from_per.ReadOnly = True
        Me.from_per.Width = 50
        '
        'cli_procreldesc
        '
        Me.cli_procreldesc.DataPropertyName = "cli_procreldesc"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_procreldesc.DefaultCellStyle = DataGridViewCellStyle16
        Me.cli_procreldesc.HeaderText = "Minimum relationship required to continue bidding"
        Me.cli_procreldesc.Name = "cli_procreldesc"
        Me.cli_procreldesc.ReadOnly = True
        Me.cli_procreldesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cli_jobret
        '
        Me.cli_jobret.DataPropertyName = "cli_jobret"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "##0.0 \%"
        Me.cli_jobret.DefaultCellStyle = DataGridViewCellStyle17
        Me.cli_jobret.HeaderText = "Retention"
        Me.cli_jobret.Name = "cli_jobret"
        Me.cli_jobret.ReadOnly = True
        Me.cli_jobret.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_jobret.Width = 70
        '
        'cli_jobpen
        '
        Me.cli_jobpen.DataPropertyName = "cli_jobpen"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Format = "##0.0 \%"
        Me.cli_jobpen.DefaultCellStyle = DataGridViewCellStyle18
        Me.cli_jobpen.HeaderText = "Late completion penalty"
        Me.cli_jobpen.Name = "cli_jobpen"
        Me.cli_jobpen.ReadOnly = True
        Me.cli_jobpen.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_jobpen.Width = 70
        '
        'cli_jobbonus
        '
        Me.cli_jobbonus.DataPropertyName = "cli_jobbonus"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "##0.0 \%"
        Me.cli_jobbonus.DefaultCellStyle = DataGridViewCellStyle19
        Me.cli_jobbonus.HeaderText = "Early completion bonus"
        Me.cli_jobbonus.Name = "cli_jobbonus"
        Me.cli_jobbonus.ReadOnly = True
        Me.cli_jobbonus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_jobbonus.Width = 70
        '
        'EiFrmTemDspAllCli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(939, 673)
        Me.Controls.Add(Me.Cmb_Filter_Countrys)
        Me.Controls.Add(Me.Cmb_Filter_Restrictions)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.lblcli_profile)
        Me.Controls.Add(Me.Dgv_Results)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDspAllCli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Client information"
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Cli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Bindingsource_Cli As System.Windows.Forms.BindingSource
    Friend WithEvents lblcli_profile As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Filter_Countrys As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Restrictions As System.Windows.Forms.ComboBox
    Friend WithEvents cli_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents img_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_profile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents current_relationship As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_procrelper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents from_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_procreldesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_jobret As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_jobpen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_jobbonus As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
