<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDFw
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDFw))
        Me.lbltsf_initfwdwrk = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lbltsf_workwon = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbltsf_fwdwrkafterbidding = New System.Windows.Forms.Label()
        Me.lbl_actval = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbltsf_fwdwrk = New System.Windows.Forms.Label()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sizedesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_bid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_percleft = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_forwardworkload = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_remainingcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_forwardmargin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblfw_totalfw = New System.Windows.Forms.Label()
        Me.lblfw_totalfm = New System.Windows.Forms.Label()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltsf_initfwdwrk
        '
        Me.lbltsf_initfwdwrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_initfwdwrk.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_initfwdwrk.Location = New System.Drawing.Point(800, 32)
        Me.lbltsf_initfwdwrk.Name = "lbltsf_initfwdwrk"
        Me.lbltsf_initfwdwrk.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_initfwdwrk.TabIndex = 295
        Me.lbltsf_initfwdwrk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_initfwdwrk.UseMnemonic = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(557, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(239, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Initial forward workload prior to bidding:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(716, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 16)
        Me.Label36.TabIndex = 319
        Me.Label36.Text = "SUMMARY"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_workwon
        '
        Me.lbltsf_workwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_workwon.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_workwon.Location = New System.Drawing.Point(800, 51)
        Me.lbltsf_workwon.Name = "lbltsf_workwon"
        Me.lbltsf_workwon.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_workwon.TabIndex = 321
        Me.lbltsf_workwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_workwon.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(593, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 13)
        Me.Label2.TabIndex = 320
        Me.Label2.Text = "Value of work won during bidding:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_fwdwrkafterbidding
        '
        Me.lbltsf_fwdwrkafterbidding.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_fwdwrkafterbidding.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_fwdwrkafterbidding.Location = New System.Drawing.Point(800, 70)
        Me.lbltsf_fwdwrkafterbidding.Name = "lbltsf_fwdwrkafterbidding"
        Me.lbltsf_fwdwrkafterbidding.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_fwdwrkafterbidding.TabIndex = 322
        Me.lbltsf_fwdwrkafterbidding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_fwdwrkafterbidding.UseMnemonic = False
        '
        'lbl_actval
        '
        Me.lbl_actval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_actval.ForeColor = System.Drawing.Color.Black
        Me.lbl_actval.Location = New System.Drawing.Point(800, 89)
        Me.lbl_actval.Name = "lbl_actval"
        Me.lbl_actval.Size = New System.Drawing.Size(75, 15)
        Me.lbl_actval.TabIndex = 324
        Me.lbl_actval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_actval.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(526, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(270, 13)
        Me.Label3.TabIndex = 323
        Me.Label3.Text = "(less) value of work progressed in the period:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_fwdwrk
        '
        Me.lbltsf_fwdwrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_fwdwrk.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_fwdwrk.Location = New System.Drawing.Point(800, 108)
        Me.lbltsf_fwdwrk.Name = "lbltsf_fwdwrk"
        Me.lbltsf_fwdwrk.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_fwdwrk.TabIndex = 325
        Me.lbltsf_fwdwrk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_fwdwrk.UseMnemonic = False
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum, Me.cou_id, Me.joo_type, Me.joo_sizedesc, Me.joo_sectdesc, Me.cli_name, Me.tji_bid, Me.ad_percleft, Me.ad_forwardworkload, Me.ad_remainingcost, Me.ad_forwardmargin})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Results.Enabled = False
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(9, 138)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(870, 266)
        Me.Dgv_Results.TabIndex = 326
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
        'cou_id
        '
        Me.cou_id.DataPropertyName = "cou_id"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id.DefaultCellStyle = DataGridViewCellStyle4
        Me.cou_id.HeaderText = "In"
        Me.cou_id.Name = "cou_id"
        Me.cou_id.ReadOnly = True
        Me.cou_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id.Width = 35
        '
        'joo_type
        '
        Me.joo_type.DataPropertyName = "joo_type"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type.DefaultCellStyle = DataGridViewCellStyle5
        Me.joo_type.HeaderText = "Type"
        Me.joo_type.Name = "joo_type"
        Me.joo_type.ReadOnly = True
        Me.joo_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type.Width = 40
        '
        'joo_sizedesc
        '
        Me.joo_sizedesc.DataPropertyName = "joo_sizedesc"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sizedesc.DefaultCellStyle = DataGridViewCellStyle6
        Me.joo_sizedesc.HeaderText = "Size"
        Me.joo_sizedesc.Name = "joo_sizedesc"
        Me.joo_sizedesc.ReadOnly = True
        Me.joo_sizedesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sizedesc.Width = 55
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle7
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'cli_name
        '
        Me.cli_name.DataPropertyName = "cli_name"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name.DefaultCellStyle = DataGridViewCellStyle8
        Me.cli_name.HeaderText = "Client"
        Me.cli_name.Name = "cli_name"
        Me.cli_name.ReadOnly = True
        Me.cli_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name.Width = 190
        '
        'tji_bid
        '
        Me.tji_bid.DataPropertyName = "tji_bid"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tji_bid.DefaultCellStyle = DataGridViewCellStyle9
        Me.tji_bid.HeaderText = "Bid"
        Me.tji_bid.Name = "tji_bid"
        Me.tji_bid.ReadOnly = True
        Me.tji_bid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_bid.Width = 75
        '
        'ad_percleft
        '
        Me.ad_percleft.DataPropertyName = "ad_percleft"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_percleft.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_percleft.HeaderText = "% left"
        Me.ad_percleft.Name = "ad_percleft"
        Me.ad_percleft.ReadOnly = True
        Me.ad_percleft.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_percleft.Width = 75
        '
        'ad_forwardworkload
        '
        Me.ad_forwardworkload.DataPropertyName = "ad_forwardworkload"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_forwardworkload.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_forwardworkload.HeaderText = "Forward workload"
        Me.ad_forwardworkload.Name = "ad_forwardworkload"
        Me.ad_forwardworkload.ReadOnly = True
        Me.ad_forwardworkload.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_forwardworkload.Width = 75
        '
        'ad_remainingcost
        '
        Me.ad_remainingcost.DataPropertyName = "ad_remainingcost"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_remainingcost.DefaultCellStyle = DataGridViewCellStyle12
        Me.ad_remainingcost.HeaderText = "Remaining cost"
        Me.ad_remainingcost.Name = "ad_remainingcost"
        Me.ad_remainingcost.ReadOnly = True
        Me.ad_remainingcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_remainingcost.Width = 75
        '
        'ad_forwardmargin
        '
        Me.ad_forwardmargin.DataPropertyName = "ad_forwardmargin"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_forwardmargin.DefaultCellStyle = DataGridViewCellStyle13
        Me.ad_forwardmargin.HeaderText = "Forward margin"
        Me.ad_forwardmargin.Name = "ad_forwardmargin"
        Me.ad_forwardmargin.ReadOnly = True
        Me.ad_forwardmargin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_forwardmargin.Width = 75
        '
        'lblfw_totalfw
        '
        Me.lblfw_totalfw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblfw_totalfw.ForeColor = System.Drawing.Color.Black
        Me.lblfw_totalfw.Location = New System.Drawing.Point(649, 407)
        Me.lblfw_totalfw.Name = "lblfw_totalfw"
        Me.lblfw_totalfw.Size = New System.Drawing.Size(75, 15)
        Me.lblfw_totalfw.TabIndex = 327
        Me.lblfw_totalfw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblfw_totalfw.UseMnemonic = False
        '
        'lblfw_totalfm
        '
        Me.lblfw_totalfm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblfw_totalfm.ForeColor = System.Drawing.Color.Black
        Me.lblfw_totalfm.Location = New System.Drawing.Point(800, 407)
        Me.lblfw_totalfm.Name = "lblfw_totalfm"
        Me.lblfw_totalfm.Size = New System.Drawing.Size(75, 15)
        Me.lblfw_totalfm.TabIndex = 328
        Me.lblfw_totalfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblfw_totalfm.UseMnemonic = False
        '
        'ForwardWorkloadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(895, 445)
        Me.Controls.Add(Me.lblfw_totalfm)
        Me.Controls.Add(Me.lblfw_totalfw)
        Me.Controls.Add(Me.lbltsf_fwdwrk)
        Me.Controls.Add(Me.lbl_actval)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbltsf_fwdwrkafterbidding)
        Me.Controls.Add(Me.lbltsf_workwon)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.lbltsf_initfwdwrk)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "ForwardWorkloadForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Forward Workload and Margin Analysis for period XX"
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents lbltsf_initfwdwrk As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_workwon As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_fwdwrkafterbidding As System.Windows.Forms.Label
    Friend WithEvents lbl_actval As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_fwdwrk As System.Windows.Forms.Label
    Public WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents lblfw_totalfw As System.Windows.Forms.Label
    Friend WithEvents lblfw_totalfm As System.Windows.Forms.Label
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sizedesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_bid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_percleft As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_forwardworkload As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_remainingcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_forwardmargin As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
