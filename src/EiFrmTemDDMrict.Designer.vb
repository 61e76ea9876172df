<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDMrict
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
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDMrict))
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.ad_invname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_moneyrecovered = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_details = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ad_invname, Me.ad_moneyrecovered, Me.ad_details})
        Me.DGV_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle42
        Me.DGV_Results.Enabled = False
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(12, 7)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(611, 135)
        Me.DGV_Results.TabIndex = 0
        '
        'ad_invname
        '
        Me.ad_invname.DataPropertyName = "ad_invname"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_invname.DefaultCellStyle = DataGridViewCellStyle43
        Me.ad_invname.HeaderText = "Investment"
        Me.ad_invname.Name = "ad_invname"
        Me.ad_invname.ReadOnly = True
        Me.ad_invname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_invname.Width = 250
        '
        'ad_moneyrecovered
        '
        Me.ad_moneyrecovered.DataPropertyName = "ad_moneyrecovered"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_moneyrecovered.DefaultCellStyle = DataGridViewCellStyle44
        Me.ad_moneyrecovered.HeaderText = "Money recovered"
        Me.ad_moneyrecovered.Name = "ad_moneyrecovered"
        Me.ad_moneyrecovered.ReadOnly = True
        Me.ad_moneyrecovered.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_moneyrecovered.Width = 75
        '
        'ad_details
        '
        Me.ad_details.DataPropertyName = "ad_details"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_details.DefaultCellStyle = DataGridViewCellStyle45
        Me.ad_details.HeaderText = "Details"
        Me.ad_details.Name = "ad_details"
        Me.ad_details.ReadOnly = True
        Me.ad_details.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_details.Width = 280
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'EiFrmTemDDMrict
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(636, 160)
        Me.Controls.Add(Me.DGV_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDMrict"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Money recovered from Investments that Cease Trading in Period XX"
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Public WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents ad_invdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_invname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_moneyrecovered As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_details As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
