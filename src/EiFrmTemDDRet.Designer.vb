<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDRet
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDRet))
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbltsf_retheld = New System.Windows.Forms.Label()
        Me.lbltsf_retrepaid = New System.Windows.Forms.Label()
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_countryid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_client = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_completedin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_measuredvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_clientretention = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_retentionheld = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_retentionrepaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'lbltsf_retheld
        '
        Me.lbltsf_retheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_retheld.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_retheld.Location = New System.Drawing.Point(646, 409)
        Me.lbltsf_retheld.Name = "lbltsf_retheld"
        Me.lbltsf_retheld.Size = New System.Drawing.Size(74, 15)
        Me.lbltsf_retheld.TabIndex = 90
        Me.lbltsf_retheld.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_retrepaid
        '
        Me.lbltsf_retrepaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_retrepaid.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_retrepaid.Location = New System.Drawing.Point(722, 409)
        Me.lbltsf_retrepaid.Name = "lbltsf_retrepaid"
        Me.lbltsf_retrepaid.Size = New System.Drawing.Size(74, 15)
        Me.lbltsf_retrepaid.TabIndex = 91
        Me.lbltsf_retrepaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum, Me.ad_countryid, Me.ad_sectdesc, Me.ad_client, Me.ad_completedin, Me.ad_measuredvalue, Me.ad_clientretention, Me.ad_retentionheld, Me.ad_retentionrepaid})
        Me.DGV_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(10, 25)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(804, 380)
        Me.DGV_Results.TabIndex = 92
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle3
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum.Width = 30
        '
        'ad_countryid
        '
        Me.ad_countryid.DataPropertyName = "ad_countryid"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_countryid.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_countryid.HeaderText = "In"
        Me.ad_countryid.Name = "ad_countryid"
        Me.ad_countryid.ReadOnly = True
        Me.ad_countryid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_countryid.Width = 35
        '
        'ad_sectdesc
        '
        Me.ad_sectdesc.DataPropertyName = "ad_sectdesc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_sectdesc.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_sectdesc.HeaderText = "Sector"
        Me.ad_sectdesc.Name = "ad_sectdesc"
        Me.ad_sectdesc.ReadOnly = True
        Me.ad_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_sectdesc.Width = 140
        '
        'ad_client
        '
        Me.ad_client.DataPropertyName = "ad_client"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_client.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_client.HeaderText = "Client"
        Me.ad_client.Name = "ad_client"
        Me.ad_client.ReadOnly = True
        Me.ad_client.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_client.Width = 190
        '
        'ad_completedin
        '
        Me.ad_completedin.DataPropertyName = "ad_completedin"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_completedin.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_completedin.HeaderText = "Completed"
        Me.ad_completedin.Name = "ad_completedin"
        Me.ad_completedin.ReadOnly = True
        Me.ad_completedin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_completedin.Width = 90
        '
        'ad_measuredvalue
        '
        Me.ad_measuredvalue.DataPropertyName = "ad_measuredvalue"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_measuredvalue.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_measuredvalue.HeaderText = "Measured value"
        Me.ad_measuredvalue.Name = "ad_measuredvalue"
        Me.ad_measuredvalue.ReadOnly = True
        Me.ad_measuredvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_measuredvalue.Width = 75
        '
        'ad_clientretention
        '
        Me.ad_clientretention.DataPropertyName = "ad_clientretention"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_clientretention.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_clientretention.HeaderText = "Client retention"
        Me.ad_clientretention.Name = "ad_clientretention"
        Me.ad_clientretention.ReadOnly = True
        Me.ad_clientretention.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_clientretention.Width = 75
        '
        'ad_retentionheld
        '
        Me.ad_retentionheld.DataPropertyName = "ad_retentionheld"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_retentionheld.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_retentionheld.HeaderText = "Retention held"
        Me.ad_retentionheld.Name = "ad_retentionheld"
        Me.ad_retentionheld.ReadOnly = True
        Me.ad_retentionheld.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_retentionheld.Width = 75
        '
        'ad_retentionrepaid
        '
        Me.ad_retentionrepaid.DataPropertyName = "ad_retentionrepaid"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_retentionrepaid.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_retentionrepaid.HeaderText = "Retention repaid"
        Me.ad_retentionrepaid.Name = "ad_retentionrepaid"
        Me.ad_retentionrepaid.ReadOnly = True
        Me.ad_retentionrepaid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_retentionrepaid.Width = 75
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(497, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(299, 15)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "Period analysis"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(11, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(484, 15)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Job details"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EiFrmTemDDRet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(830, 428)
        Me.Controls.Add(Me.lbltsf_retheld)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbltsf_retrepaid)
        Me.Controls.Add(Me.DGV_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDRet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Retention analysis for period XX"
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents lbltsf_retheld As System.Windows.Forms.Label
    Friend WithEvents lbltsf_retrepaid As System.Windows.Forms.Label
    Public WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_countryid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_completedin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_measuredvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_clientretention As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_retentionheld As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_retentionrepaid As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
