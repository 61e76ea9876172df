<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDIr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDIr))
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbltsf_investret = New System.Windows.Forms.Label
        Me.Bindingsource_Ti = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGV_Results = New System.Windows.Forms.DataGridView
        Me.inv_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ti_reqvalue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ti_return = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ti_retvalue = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Bindingsource_Ti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(263, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(224, 15)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Period returns"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltsf_investret
        '
        Me.lbltsf_investret.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investret.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investret.Location = New System.Drawing.Point(414, 192)
        Me.lbltsf_investret.Name = "lbltsf_investret"
        Me.lbltsf_investret.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investret.TabIndex = 302
        Me.lbltsf_investret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investret.UseMnemonic = False
        '
        'Bindingsource_Ti
        '
        Me.Bindingsource_Ti.AllowNew = False
        Me.Bindingsource_Ti.Sort = ""
        '
        'DGV_Results
        '
        Me.DGV_Results.AllowUserToAddRows = False
        Me.DGV_Results.AllowUserToDeleteRows = False
        Me.DGV_Results.AllowUserToResizeColumns = False
        Me.DGV_Results.AllowUserToResizeRows = False
        Me.DGV_Results.AutoGenerateColumns = False
        Me.DGV_Results.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.inv_name, Me.ti_reqvalue, Me.ti_return, Me.ti_retvalue})
        Me.DGV_Results.DataSource = Me.Bindingsource_Ti
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Results.Enabled = False
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(12, 31)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(482, 158)
        Me.DGV_Results.TabIndex = 303
        '
        'inv_name
        '
        Me.inv_name.DataPropertyName = "inv_name"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.inv_name.DefaultCellStyle = DataGridViewCellStyle3
        Me.inv_name.HeaderText = "Investment"
        Me.inv_name.Name = "inv_name"
        Me.inv_name.ReadOnly = True
        Me.inv_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_name.Width = 250
        '
        'ti_reqvalue
        '
        Me.ti_reqvalue.DataPropertyName = "ti_reqvalue"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "###,##0"
        Me.ti_reqvalue.DefaultCellStyle = DataGridViewCellStyle4
        Me.ti_reqvalue.HeaderText = "Invested"
        Me.ti_reqvalue.Name = "ti_reqvalue"
        Me.ti_reqvalue.ReadOnly = True
        Me.ti_reqvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_reqvalue.Width = 75
        '
        'ti_return
        '
        Me.ti_return.DataPropertyName = "ti_return"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "##0.0 \%"
        Me.ti_return.DefaultCellStyle = DataGridViewCellStyle5
        Me.ti_return.HeaderText = "% return"
        Me.ti_return.Name = "ti_return"
        Me.ti_return.ReadOnly = True
        Me.ti_return.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_return.Width = 75
        '
        'ti_retvalue
        '
        Me.ti_retvalue.DataPropertyName = "ti_retvalue"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "###,##0"
        Me.ti_retvalue.DefaultCellStyle = DataGridViewCellStyle6
        Me.ti_retvalue.HeaderText = "Return"
        Me.ti_retvalue.Name = "ti_retvalue"
        Me.ti_retvalue.ReadOnly = True
        Me.ti_retvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_retvalue.Width = 75
        '
        'InvestmentReturnsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(506, 221)
        Me.Controls.Add(Me.lbltsf_investret)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DGV_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "InvestmentReturnsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Investment returns in period XX"
        CType(Me.Bindingsource_Ti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ti As System.Windows.Forms.BindingSource
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_investret As System.Windows.Forms.Label
    Public WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents inv_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ti_reqvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ti_return As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ti_retvalue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
