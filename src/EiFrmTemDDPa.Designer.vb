<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDPa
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDPa))
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_countryid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_sizedesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_client = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_measuredvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_earlycompletionbonus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobprofit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.LB_Options_Job_Details = New System.Windows.Forms.ListBox()
        Me.lbltsf_meaval = New System.Windows.Forms.Label()
        Me.lbltsf_bonusearlycomplete = New System.Windows.Forms.Label()
        Me.lbltsf_jobcost = New System.Windows.Forms.Label()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(668, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(300, 15)
        Me.Label13.TabIndex = 81
        Me.Label13.Text = "Period analysis"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(13, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(654, 15)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = "Job details"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum, Me.ad_countryid, Me.ad_sizedesc, Me.ad_desc, Me.ad_sectdesc, Me.ad_client, Me.ad_measuredvalue, Me.ad_earlycompletionbonus, Me.ad_jobcost, Me.ad_jobprofit})
        Me.DGV_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(12, 25)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(960, 295)
        Me.DGV_Results.TabIndex = 0
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle2
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum.Width = 30
        '
        'ad_countryid
        '
        Me.ad_countryid.DataPropertyName = "ad_countryid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_countryid.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_countryid.HeaderText = "In"
        Me.ad_countryid.Name = "ad_countryid"
        Me.ad_countryid.ReadOnly = True
        Me.ad_countryid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_countryid.Width = 35
        '
        'ad_sizedesc
        '
        Me.ad_sizedesc.DataPropertyName = "ad_sizedesc"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_sizedesc.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_sizedesc.HeaderText = "Size"
        Me.ad_sizedesc.Name = "ad_sizedesc"
        Me.ad_sizedesc.ReadOnly = True
        Me.ad_sizedesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_sizedesc.Width = 60
        '
        'ad_desc
        '
        Me.ad_desc.DataPropertyName = "ad_desc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ad_desc.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_desc.HeaderText = "Description"
        Me.ad_desc.Name = "ad_desc"
        Me.ad_desc.ReadOnly = True
        Me.ad_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_desc.Width = 200
        '
        'ad_sectdesc
        '
        Me.ad_sectdesc.DataPropertyName = "ad_sectdesc"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_sectdesc.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_sectdesc.HeaderText = "Sector"
        Me.ad_sectdesc.Name = "ad_sectdesc"
        Me.ad_sectdesc.ReadOnly = True
        Me.ad_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_sectdesc.Width = 140
        '
        'ad_client
        '
        Me.ad_client.DataPropertyName = "ad_client"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_client.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_client.HeaderText = "Client"
        Me.ad_client.Name = "ad_client"
        Me.ad_client.ReadOnly = True
        Me.ad_client.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_client.Width = 190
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
        'ad_earlycompletionbonus
        '
        Me.ad_earlycompletionbonus.DataPropertyName = "ad_earlycompletionbonus"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_earlycompletionbonus.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_earlycompletionbonus.HeaderText = "Early completion bonus"
        Me.ad_earlycompletionbonus.Name = "ad_earlycompletionbonus"
        Me.ad_earlycompletionbonus.ReadOnly = True
        Me.ad_earlycompletionbonus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_earlycompletionbonus.Width = 75
        '
        'ad_jobcost
        '
        Me.ad_jobcost.DataPropertyName = "ad_jobcost"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_jobcost.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_jobcost.HeaderText = "Job cost"
        Me.ad_jobcost.Name = "ad_jobcost"
        Me.ad_jobcost.ReadOnly = True
        Me.ad_jobcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobcost.Width = 75
        '
        'ad_jobprofit
        '
        Me.ad_jobprofit.DataPropertyName = "ad_jobprofit"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_jobprofit.DefaultCellStyle = DataGridViewCellStyle12
        Me.ad_jobprofit.HeaderText = "Job profit"
        Me.ad_jobprofit.Name = "ad_jobprofit"
        Me.ad_jobprofit.ReadOnly = True
        Me.ad_jobprofit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobprofit.Width = 75
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'LB_Options_Job_Details
        '
        Me.LB_Options_Job_Details.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Job_Details.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Job_Details.FormattingEnabled = True
        Me.LB_Options_Job_Details.Location = New System.Drawing.Point(12, 323)
        Me.LB_Options_Job_Details.Name = "LB_Options_Job_Details"
        Me.LB_Options_Job_Details.Size = New System.Drawing.Size(264, 17)
        Me.LB_Options_Job_Details.TabIndex = 1
        Me.LB_Options_Job_Details.Visible = False
        '
        'lbltsf_meaval
        '
        Me.lbltsf_meaval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_meaval.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_meaval.Location = New System.Drawing.Point(668, 323)
        Me.lbltsf_meaval.Name = "lbltsf_meaval"
        Me.lbltsf_meaval.Size = New System.Drawing.Size(74, 15)
        Me.lbltsf_meaval.TabIndex = 89
        Me.lbltsf_meaval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_bonusearlycomplete
        '
        Me.lbltsf_bonusearlycomplete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_bonusearlycomplete.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_bonusearlycomplete.Location = New System.Drawing.Point(744, 323)
        Me.lbltsf_bonusearlycomplete.Name = "lbltsf_bonusearlycomplete"
        Me.lbltsf_bonusearlycomplete.Size = New System.Drawing.Size(74, 15)
        Me.lbltsf_bonusearlycomplete.TabIndex = 90
        Me.lbltsf_bonusearlycomplete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_jobcost
        '
        Me.lbltsf_jobcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_jobcost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_jobcost.Location = New System.Drawing.Point(820, 323)
        Me.lbltsf_jobcost.Name = "lbltsf_jobcost"
        Me.lbltsf_jobcost.Size = New System.Drawing.Size(74, 15)
        Me.lbltsf_jobcost.TabIndex = 91
        Me.lbltsf_jobcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EiFrmTemDDPa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(982, 352)
        Me.Controls.Add(Me.lbltsf_jobcost)
        Me.Controls.Add(Me.lbltsf_bonusearlycomplete)
        Me.Controls.Add(Me.lbltsf_meaval)
        Me.Controls.Add(Me.LB_Options_Job_Details)
        Me.Controls.Add(Me.DGV_Results)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label16)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDPa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Profit Analysis for all jobs progressed in period XX"
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents LB_Options_Job_Details As System.Windows.Forms.ListBox
    Friend WithEvents lbltsf_meaval As System.Windows.Forms.Label
    Friend WithEvents lbltsf_bonusearlycomplete As System.Windows.Forms.Label
    Friend WithEvents lbltsf_jobcost As System.Windows.Forms.Label
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_countryid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_sizedesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_measuredvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_earlycompletionbonus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jobcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jobprofit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
