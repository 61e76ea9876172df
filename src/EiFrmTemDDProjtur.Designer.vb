<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDProjtur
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDProjtur))
        Me.Label7 = New System.Windows.Forms.Label
        Me.Pan_Ai = New System.Windows.Forms.Panel
        Me.lbl_usage = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Dgv_Results = New System.Windows.Forms.DataGridView
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_ownlaballoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_sublaballoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_totlaballoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_bidvalue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_totplanlab = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_expturnperlab = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_projturn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl_projected_turnover = New System.Windows.Forms.Label
        Me.Pan_Ai.SuspendLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(5, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(478, 20)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "A measure of how much work the company will do in the period."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pan_Ai
        '
        Me.Pan_Ai.Controls.Add(Me.lbl_usage)
        Me.Pan_Ai.Controls.Add(Me.Label3)
        Me.Pan_Ai.Controls.Add(Me.Label2)
        Me.Pan_Ai.Controls.Add(Me.Label11)
        Me.Pan_Ai.Controls.Add(Me.Label1)
        Me.Pan_Ai.Location = New System.Drawing.Point(5, 361)
        Me.Pan_Ai.Name = "Pan_Ai"
        Me.Pan_Ai.Size = New System.Drawing.Size(603, 138)
        Me.Pan_Ai.TabIndex = 67
        '
        'lbl_usage
        '
        Me.lbl_usage.ForeColor = System.Drawing.Color.Black
        Me.lbl_usage.Location = New System.Drawing.Point(3, 80)
        Me.lbl_usage.Name = "lbl_usage"
        Me.lbl_usage.Size = New System.Drawing.Size(589, 40)
        Me.lbl_usage.TabIndex = 72
        Me.lbl_usage.Text = "How to use."
        Me.lbl_usage.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "USING PROJECTED TURNOVER"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 15)
        Me.Label2.TabIndex = 70
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(21, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(571, 13)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "The expected turnover for each labourer each period = bid value / total planned l" & _
            "abour for the job"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 15)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "TERMINOLOGY"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Dgv_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum, Me.ad_ownlaballoc, Me.ad_sublaballoc, Me.ad_totlaballoc, Me.ad_bidvalue, Me.ad_totplanlab, Me.ad_expturnperlab, Me.ad_projturn})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle8
        Me.Dgv_Results.Enabled = False
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 55)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(562, 274)
        Me.Dgv_Results.TabIndex = 0
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle9
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum.Width = 30
        '
        'ad_ownlaballoc
        '
        Me.ad_ownlaballoc.DataPropertyName = "ad_ownlaballoc"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_ownlaballoc.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_ownlaballoc.HeaderText = "Own"
        Me.ad_ownlaballoc.Name = "ad_ownlaballoc"
        Me.ad_ownlaballoc.ReadOnly = True
        Me.ad_ownlaballoc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_ownlaballoc.Width = 75
        '
        'ad_sublaballoc
        '
        Me.ad_sublaballoc.DataPropertyName = "ad_sublaballoc"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_sublaballoc.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_sublaballoc.HeaderText = "Sub"
        Me.ad_sublaballoc.Name = "ad_sublaballoc"
        Me.ad_sublaballoc.ReadOnly = True
        Me.ad_sublaballoc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_sublaballoc.Width = 75
        '
        'ad_totlaballoc
        '
        Me.ad_totlaballoc.DataPropertyName = "ad_totlaballoc"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_totlaballoc.DefaultCellStyle = DataGridViewCellStyle1
        Me.ad_totlaballoc.HeaderText = "Total"
        Me.ad_totlaballoc.Name = "ad_totlaballoc"
        Me.ad_totlaballoc.ReadOnly = True
        Me.ad_totlaballoc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_totlaballoc.Width = 75
        '
        'ad_bidvalue
        '
        Me.ad_bidvalue.DataPropertyName = "ad_bidvalue"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_bidvalue.DefaultCellStyle = DataGridViewCellStyle2
        Me.ad_bidvalue.HeaderText = "Bid value"
        Me.ad_bidvalue.Name = "ad_bidvalue"
        Me.ad_bidvalue.ReadOnly = True
        Me.ad_bidvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bidvalue.Width = 75
        '
        'ad_totplanlab
        '
        Me.ad_totplanlab.DataPropertyName = "ad_totplanlab"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_totplanlab.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_totplanlab.HeaderText = "Total planned labour"
        Me.ad_totplanlab.Name = "ad_totplanlab"
        Me.ad_totplanlab.ReadOnly = True
        Me.ad_totplanlab.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_totplanlab.Width = 75
        '
        'ad_expturnperlab
        '
        Me.ad_expturnperlab.DataPropertyName = "ad_expturnperlab"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_expturnperlab.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_expturnperlab.HeaderText = "Expected turnover for each labourer"
        Me.ad_expturnperlab.Name = "ad_expturnperlab"
        Me.ad_expturnperlab.ReadOnly = True
        Me.ad_expturnperlab.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_expturnperlab.Width = 75
        '
        'ad_projturn
        '
        Me.ad_projturn.DataPropertyName = "ad_projturn"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_projturn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_projturn.HeaderText = "Projected turnover"
        Me.ad_projturn.Name = "ad_projturn"
        Me.ad_projturn.ReadOnly = True
        Me.ad_projturn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_projturn.Width = 75
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(261, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(300, 15)
        Me.Label13.TabIndex = 81
        Me.Label13.Text = "Expected turnover per labourer"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(35, 38)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(225, 15)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = "Labour on site"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_projected_turnover
        '
        Me.lbl_projected_turnover.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_projected_turnover.ForeColor = System.Drawing.Color.Black
        Me.lbl_projected_turnover.Location = New System.Drawing.Point(485, 332)
        Me.lbl_projected_turnover.Name = "lbl_projected_turnover"
        Me.lbl_projected_turnover.Size = New System.Drawing.Size(75, 15)
        Me.lbl_projected_turnover.TabIndex = 82
        Me.lbl_projected_turnover.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EiFrmTemDDProjtur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(617, 507)
        Me.Controls.Add(Me.lbl_projected_turnover)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Controls.Add(Me.Pan_Ai)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDProjtur"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Projected turnover for period XX"
        Me.Pan_Ai.ResumeLayout(False)
        Me.Pan_Ai.PerformLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Pan_Ai As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_usage As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_projected_turnover As System.Windows.Forms.Label
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_ownlaballoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_sublaballoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_totlaballoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_bidvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_totplanlab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_expturnperlab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_projturn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
