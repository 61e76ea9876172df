<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaProTen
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaProTen))
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tem_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_knownbidder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_bid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobwon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_disp, Me.cou_name, Me.joo_type, Me.joo_bimmodelused, Me.joo_sectdesc, Me.cli_name, Me.tem_name, Me.ad_knownbidder, Me.ad_bid, Me.ad_jobwon})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle5
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 26)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(977, 636)
        Me.Dgv_Results.TabIndex = 7
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle6
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 30
        '
        'cou_name
        '
        Me.cou_name.DataPropertyName = "cou_name"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name.DefaultCellStyle = DataGridViewCellStyle7
        Me.cou_name.HeaderText = "Country"
        Me.cou_name.Name = "cou_name"
        Me.cou_name.ReadOnly = True
        Me.cou_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name.Width = 130
        '
        'joo_type
        '
        Me.joo_type.DataPropertyName = "joo_type"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type.DefaultCellStyle = DataGridViewCellStyle8
        Me.joo_type.HeaderText = "Type"
        Me.joo_type.Name = "joo_type"
        Me.joo_type.ReadOnly = True
        Me.joo_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type.Width = 40
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused.DefaultCellStyle = DataGridViewCellStyle9
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused.Width = 35
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle10
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'cli_name
        '
        Me.cli_name.DataPropertyName = "cli_name"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name.DefaultCellStyle = DataGridViewCellStyle11
        Me.cli_name.HeaderText = "Client"
        Me.cli_name.Name = "cli_name"
        Me.cli_name.ReadOnly = True
        Me.cli_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name.Width = 190
        '
        'tem_name
        '
        Me.tem_name.DataPropertyName = "tem_name"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tem_name.DefaultCellStyle = DataGridViewCellStyle2
        Me.tem_name.HeaderText = "Company"
        Me.tem_name.Name = "tem_name"
        Me.tem_name.ReadOnly = True
        Me.tem_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tem_name.Width = 235
        '
        'ad_knownbidder
        '
        Me.ad_knownbidder.DataPropertyName = "ad_knownbidder"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_knownbidder.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_knownbidder.HeaderText = "Known bidder"
        Me.ad_knownbidder.Name = "ad_knownbidder"
        Me.ad_knownbidder.ReadOnly = True
        Me.ad_knownbidder.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_knownbidder.Width = 50
        '
        'ad_bid
        '
        Me.ad_bid.DataPropertyName = "ad_bid"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_bid.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_bid.HeaderText = "Bid submitted"
        Me.ad_bid.Name = "ad_bid"
        Me.ad_bid.ReadOnly = True
        Me.ad_bid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bid.Width = 75
        '
        'ad_jobwon
        '
        Me.ad_jobwon.DataPropertyName = "ad_jobwon"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jobwon.DefaultCellStyle = DataGridViewCellStyle12
        Me.ad_jobwon.HeaderText = "Won"
        Me.ad_jobwon.Name = "ad_jobwon"
        Me.ad_jobwon.ReadOnly = True
        Me.ad_jobwon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobwon.Width = 35
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(5, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(565, 15)
        Me.Label42.TabIndex = 123
        Me.Label42.Text = "Job details"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(572, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(410, 15)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Rival bidders"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TenderReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(987, 673)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "TenderReportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Tender Report"
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tem_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_knownbidder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_bid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jobwon As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
