Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(174, 13)
        Me.Label21.TabIndex = 308
        Me.Label21.Text = "Impact of financial decisions:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.Location = New System.Drawing.Point(290, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(99, 13)
        Me.Label41.TabIndex = 307
        Me.Label41.Text = "CAPITAL BASE"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_initcashaccbal
        '
        Me.lbltsf_initcashaccbal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_initcashaccbal.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_initcashaccbal.Location = New System.Drawing.Point(186, 24)
        Me.lbltsf_initcashaccbal.Name = "lbltsf_initcashaccbal"
        Me.lbltsf_initcashaccbal.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_initcashaccbal.TabIndex = 293
        Me.lbltsf_initcashaccbal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_initcashaccbal.UseMnemonic = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(63, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(117, 13)
        Me.Label58.TabIndex = 292
        Me.Label58.Text = "Start of the period:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label59.Location = New System.Drawing.Point(75, 5)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(105, 13)
        Me.Label59.TabIndex = 291
        Me.Label59.Text = "CASH ACCOUNT"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(48, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(209, 15)
        Me.Label60.TabIndex = 124
        Me.Label60.Text = "Cash account"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Op_Al
        '
        Me.DGV_Op_Al.AllowUserToAddRows = False
        Me.DGV_Op_Al.AllowUserToDeleteRows = False
        Me.DGV_Op_Al.AllowUserToResizeColumns = False
        Me.DGV_Op_Al.AllowUserToResizeRows = False
        Me.DGV_Op_Al.AutoGenerateColumns = False
        Me.DGV_Op_Al.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Op_Al.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Op_Al.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Op_Al.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Op_Al.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per_op_al, Me.per_status_op_al, Me.per_yearqtr_op_al, Me.tsf_initcashaccbal, Me.ad_perchgcashaccbal, Me.tsf_cashaccbal, Me.tsf_initcapbseval, Me.ad_perchgcapbseval, Me.tsf_capbseval, Me.tsf_initinvestval, Me.ad_perchginvestval, Me.tsf_investval, Me.tsf_gr, Me.tsf_initcompvalue, Me.ad_perchgcompvalue, Me.tsf_compvalue_op_al})
        Me.DGV_Op_Al.DataSource = Me.Bindingsource_Op
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Op_Al.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Op_Al.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Op_Al.Location = New System.Drawing.Point(2, 16)
        Me.DGV_Op_Al.MultiSelect = False
        Me.DGV_Op_Al.Name = "DGV_Op_Al"
        Me.DGV_Op_Al.ReadOnly = True
        Me.DGV_Op_Al.RowHeadersVisible = False
        Me.DGV_Op_Al.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Op_Al.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Op_Al.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Op_Al.Size = New System.Drawing.Size(972, 360)
        Me.DGV_Op_Al.TabIndex = 30
        '
        'tsf_per_op_al
        '
        Me.tsf_per_op_al.DataPropertyName = "tsf_per"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tsf_per_op_al.DefaultCellStyle = DataGridViewCellStyle3
        Me.tsf_per_op_al.HeaderText = "Period"
        Me.tsf_per_op_al.Name = "tsf_per_op_al"
        Me.tsf_per_op_al.ReadOnly = True
        Me.tsf_per_op_al.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_per_op_al.Width = 45
        '
        'per_status_op_al
        '
        Me.per_status_op_al.DataPropertyName = "per_status"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status_op_al.DefaultCellStyle = DataGridViewCellStyle4
        Me.per_status_op_al.HeaderText = "Status"
        Me.per_status_op_al.Name = "per_status_op_al"
        Me.per_status_op_al.ReadOnly = True
        Me.per_status_op_al.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status_op_al.Visible = False
        Me.per_status_op_al.Width = 80
        '
        'per_yearqtr_op_al
        '
        Me.per_yearqtr_op_al.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr_op_al.DefaultCellStyle = DataGridViewCellStyle5
        Me.per_yearqtr_op_al.HeaderText = "Year/qtr"
        Me.per_yearqtr_op_al.Name = "per_yearqtr_op_al"
        Me.per_yearqtr_op_al.ReadOnly = True
        Me.per_yearqtr_op_al.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr_op_al.Visible = False
        Me.per_yearqtr_op_al.Width = 70
        '
        'tsf_initcashaccbal
        '
        Me.tsf_initcashaccbal.DataPropertyName = "tsf_initcashaccbal"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initcashaccbal.DefaultCellStyle = DataGridViewCellStyle6
        Me.tsf_initcashaccbal.HeaderText = "Start period"
        Me.tsf_initcashaccbal.Name = "tsf_initcashaccbal"
        Me.tsf_initcashaccbal.ReadOnly = True
        Me.tsf_initcashaccbal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initcashaccbal.Width = 70
        '
        'ad_perchgcashaccbal
        '
        Me.ad_perchgcashaccbal.DataPropertyName = "ad_perchgcashaccbal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perchgcashaccbal.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_perchgcashaccbal.HeaderText = "% change"
        Me.ad_perchgcashaccbal.Name = "ad_perchgcashaccbal"
        Me.ad_perchgcashaccbal.ReadOnly = True
        Me.ad_perchgcashaccbal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchgcashaccbal.Width = 70
        '
        'tsf_cashaccbal
        '
        Me.tsf_cashaccbal.DataPropertyName = "tsf_cashaccbal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_cashaccbal.DefaultCellStyle = DataGridViewCellStyle8
        Me.tsf_cashaccbal.HeaderText = "End period"
        Me.tsf_cashaccbal.Name = "tsf_cashaccbal"
        Me.tsf_cashaccbal.ReadOnly = True
        Me.tsf_cashaccbal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_cashaccbal.Width = 70
        '
        'tsf_initcapbseval
        '
        Me.tsf_initcapbseval.DataPropertyName = "tsf_initcapbseval"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initcapbseval.DefaultCellStyle = DataGridViewCellStyle9
        Me.tsf_initcapbseval.HeaderText = "Start period"
        Me.tsf_initcapbseval.Name = "tsf_initcapbseval"
        Me.tsf_initcapbseval.ReadOnly = True
        Me.tsf_initcapbseval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initcapbseval.Width = 70
        '
        'ad_perchgcapbseval
        '
        Me.ad_perchgcapbseval.DataPropertyName = "ad_perchgcapbseval"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perchgcapbseval.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_perchgcapbseval.HeaderText = "% change"
        Me.ad_perchgcapbseval.Name = "ad_perchgcapbseval"
        Me.ad_perchgcapbseval.ReadOnly = True
        Me.ad_perchgcapbseval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchgcapbseval.Width = 70
        '
        'tsf_capbseval
        '
        Me.tsf_capbseval.DataPropertyName = "tsf_capbseval"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_capbseval.DefaultCellStyle = DataGridViewCellStyle11
        Me.tsf_capbseval.HeaderText = "End period"
        Me.tsf_capbseval.Name = "tsf_capbseval"
        Me.tsf_capbseval.ReadOnly = True
        Me.tsf_capbseval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_capbseval.Width = 70
        '
        'tsf_initinvestval
        '
        Me.tsf_initinvestval.DataPropertyName = "tsf_initinvestval"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initinvestval.DefaultCellStyle = DataGridViewCellStyle12
        Me.tsf_initinvestval.HeaderText = "Start period"
        Me.tsf_initinvestval.Name = "tsf_initinvestval"
        Me.tsf_initinvestval.ReadOnly = True
        Me.tsf_initinvestval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initinvestval.Width = 70
        '
        'ad_perchginvestval
        '
        Me.ad_perchginvestval.DataPropertyName = "ad_perchginvestval"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perchginvestval.DefaultCellStyle = DataGridViewCellStyle13
        Me.ad_perchginvestval.HeaderText = "% change"
        Me.ad_perchginvestval.Name = "ad_perchginvestval"
        Me.ad_perchginvestval.ReadOnly = True
        Me.ad_perchginvestval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchginvestval.Width = 70
        '
        'tsf_investval
        '
        Me.tsf_investval.DataPropertyName = "tsf_investval"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_investval.DefaultCellStyle = DataGridViewCellStyle14
        Me.tsf_investval.HeaderText = "End period"
        Me.tsf_investval.Name = "tsf_investval"
        Me.tsf_investval.ReadOnly = True
        Me.tsf_investval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_investval.Width = 70
        '
        'tsf_gr
        '
        Me.tsf_gr.DataPropertyName = "tsf_gr"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_gr.DefaultCellStyle = DataGridViewCellStyle15
        Me.tsf_gr.HeaderText = "Gearing ratio"
        Me.tsf_gr.Name = "tsf_gr"
        Me.tsf_gr.ReadOnly = True
        Me.tsf_gr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_gr.Width = 70
        '
        'tsf_initcompvalue
        '
        Me.tsf_initcompvalue.DataPropertyName = "tsf_initcompvalue"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initcompvalue.DefaultCellStyle = DataGridViewCellStyle16
        Me.tsf_initcompvalue.HeaderText = "Start period"
        Me.tsf_initcompvalue.Name = "tsf_initcompvalue"
        Me.tsf_initcompvalue.ReadOnly = True
        Me.tsf_initcompvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initcompvalue.Width = 70
        '
        'ad_perchgcompvalue
        '
        Me.ad_perchgcompvalue.DataPropertyName = "ad_perchgcompvalue"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perchgcompvalue.DefaultCellStyle = DataGridViewCellStyle17
        Me.ad_perchgcompvalue.HeaderText = "% change"
        Me.ad_perchgcompvalue.Name = "ad_perchgcompvalue"
        Me.ad_perchgcompvalue.ReadOnly = True
        Me.ad_perchgcompvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchgcompvalue.Width = 70
        '
        'tsf_compvalue_op_al
        '
        Me.tsf_compvalue_op_al.DataPropertyName = "tsf_compvalue"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_compvalue_op_al.DefaultCellStyle = DataGridViewCellStyle18
        Me.tsf_compvalue_op_al.HeaderText = "End period"
        Me.tsf_compvalue_op_al.Name = "tsf_compvalue_op_al"
        Me.tsf_compvalue_op_al.ReadOnly = True
        Me.tsf_compvalue_op_al.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_compvalue_op_al.Width = 70
        '
        'Pan_Shr
        '
        Me.Pan_Shr.Controls.Add(Me.LB_Shr)
        Me.Pan_Shr.Controls.Add(Me.Pan_Shr_Sum)
        Me.Pan_Shr.Controls.Add(Me.Pan_Shr_Oth)
        Me.Pan_Shr.Controls.Add(Me.Pan_Shr_Div)
        Me.Pan_Shr.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Shr.Name = "Pan_Shr"
        Me.Pan_Shr.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Shr.TabIndex = 145
        '
        'LB_Shr
        '
        Me.LB_Shr.BackColor = System.Drawing.Color.White
        Me.LB_Shr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Shr.ForeColor = System.Drawing.Color.Black
        Me.LB_Shr.FormattingEnabled = True
        Me.LB_Shr.Items.AddRange(New Object() {"Summary", "Dividend payments to shareholders", "Other internal factors affecting the company share price"})
        Me.LB_Shr.Location = New System.Drawing.Point(1, 0)
        Me.LB_Shr.Name = "LB_Shr"
        Me.LB_Shr.Size = New System.Drawing.Size(335, 39)
        Me.LB_Shr.TabIndex = 42
        '
        'Pan_Shr_Sum
        '
        Me.Pan_Shr_Sum.Controls.Add(Me.Label35)
        Me.Pan_Shr_Sum.Controls.Add(Me.Label46)
        Me.Pan_Shr_Sum.Controls.Add(Me.Label89)
        Me.Pan_Shr_Sum.Controls.Add(Me.DGV_Shr_Sum)
        Me.Pan_Shr_Sum.Location = New System.Drawing.Point(1, 48)
        Me.Pan_Shr_Sum.Name = "Pan_Shr_Sum"
        Me.Pan_Shr_Sum.Size = New System.Drawing.Size(982, 518)
        Me.Pan_Shr_Sum.TabIndex = 138
        Me.Pan_Shr_Sum.Visible = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(558, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(375, 15)
        Me.Label35.TabIndex = 174
        Me.Label35.Text = "Change in share price due to influencing factors"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(407, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(150, 15)
        Me.Label46.TabIndex = 173
        Me.Label46.Text = "Equity"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(197, 2)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(209, 15)
        Me.Label89.TabIndex = 124
        Me.Label89.Text = "Share price"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Shr_Sum
        '
        Me.DGV_Shr_Sum.AllowUserToAddRows = False
        Me.DGV_Shr_Sum.AllowUserToDeleteRows = False
        Me.DGV_Shr_Sum.AllowUserToResizeColumns = False
        Me.DGV_Shr_Sum.AllowUserToResizeRows = False
        Me.DGV_Shr_Sum.AutoGenerateColumns = False
        Me.DGV_Shr_Sum.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Shr_Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Shr_Sum.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DGV_Shr_Sum.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Shr_Sum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per_shr_sum, Me.per_status_shr_sum, Me.per_yearqtr_shr_sum, Me.tsf_initshrprc, Me.tsf_shrprcaff, Me.tsf_shrprc_shr_sum, Me.tsf_numshares, Me.tsf_equity, Me.ad_chgduetodiv, Me.ad_chgduetocv, Me.ad_chgduetofm, Me.ad_chgduetogr, Me.ad_chgduetowe})
        Me.DGV_Shr_Sum.DataSource = Me.BindingSource_Shr
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Shr_Sum.DefaultCellStyle = DataGridViewCellStyle20
        Me.DGV_Shr_Sum.Enabled = False
        Me.DGV_Shr_Sum.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Shr_Sum.Location = New System.Drawing.Point(1, 18)
        Me.DGV_Shr_Sum.MultiSelect = False
        Me.DGV_Shr_Sum.Name = "DGV_Shr_Sum"
        Me.DGV_Shr_Sum.ReadOnly = True
        Me.DGV_Shr_Sum.RowHeadersVisible = False
        Me.DGV_Shr_Sum.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Shr_Sum.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Shr_Sum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Shr_Sum.Size = New System.Drawing.Size(932, 490)
        Me.DGV_Shr_Sum.TabIndex = 44
        '
        'tsf_per_shr_sum
        '
        Me.tsf_per_shr_sum.DataPropertyName = "tsf_per"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tsf_per_shr_sum.DefaultCellStyle = DataGridViewCellStyle21
        Me.tsf_per_shr_sum.HeaderText = "Period"
        Me.tsf_per_shr_sum.Name = "tsf_per_shr_sum"
        Me.tsf_per_shr_sum.ReadOnly = True
        Me.tsf_per_shr_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_per_shr_sum.Width = 45
        '
        'per_status_shr_sum
        '
        Me.per_status_shr_sum.DataPropertyName = "per_status"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status_shr_sum.DefaultCellStyle = DataGridViewCellStyle22
        Me.per_status_shr_sum.HeaderText = "Status"
        Me.per_status_shr_sum.Name = "per_status_shr_sum"
        Me.per_status_shr_sum.ReadOnly = True
        Me.per_status_shr_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status_shr_sum.Width = 80
        '
        'per_yearqtr_shr_sum
        '
        Me.per_yearqtr_shr_sum.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr_shr_sum.DefaultCellStyle = DataGridViewCellStyle23
        Me.per_yearqtr_shr_sum.HeaderText = "Year/qtr"
        Me.per_yearqtr_shr_sum.Name = "per_yearqtr_shr_sum"
        Me.per_yearqtr_shr_sum.ReadOnly = True
        Me.per_yearqtr_shr_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr_shr_sum.Width = 70
        '
        'tsf_initshrprc
        '
        Me.tsf_initshrprc.DataPropertyName = "tsf_initshrprc"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initshrprc.DefaultCellStyle = DataGridViewCellStyle24
        Me.tsf_initshrprc.HeaderText = "Start of the period"
        Me.tsf_initshrprc.Name = "tsf_initshrprc"
        Me.tsf_initshrprc.ReadOnly = True
        Me.tsf_initshrprc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initshrprc.Width = 70
        '
        'tsf_shrprcaff
        '
        Me.tsf_shrprcaff.DataPropertyName = "tsf_shrprcaff"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_shrprcaff.DefaultCellStyle = DataGridViewCellStyle25
        Me.tsf_shrprcaff.HeaderText = "% change"
        Me.tsf_shrprcaff.Name = "tsf_shrprcaff"
        Me.tsf_shrprcaff.ReadOnly = True
        Me.tsf_shrprcaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_shrprcaff.Width = 70
        '
        'tsf_shrprc_shr_sum
        '
        Me.tsf_shrprc_shr_sum.DataPropertyName = "tsf_shrprc"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_shrprc_shr_sum.DefaultCellStyle = DataGridViewCellStyle26
        Me.tsf_shrprc_shr_sum.HeaderText = "End of the period"
        Me.tsf_shrprc_shr_sum.Name = "tsf_shrprc_shr_sum"
        Me.tsf_shrprc_shr_sum.ReadOnly = True
        Me.tsf_shrprc_shr_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_shrprc_shr_sum.Width = 70
        '
        'tsf_numshares
        '
        Me.tsf_numshares.DataPropertyName = "tsf_numshares"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_numshares.DefaultCellStyle = DataGridViewCellStyle27
        Me.tsf_numshares.HeaderText = "No. of shares"
        Me.tsf_numshares.Name = "tsf_numshares"
        Me.tsf_numshares.ReadOnly = True
        Me.tsf_numshares.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_numshares.Width = 75
        '
        'tsf_equity
        '
        Me.tsf_equity.DataPropertyName = "tsf_equity"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_equity.DefaultCellStyle = DataGridViewCellStyle28
        Me.tsf_equity.HeaderText = "Equity value"
        Me.tsf_equity.Name = "tsf_equity"
        Me.tsf_equity.ReadOnly = True
        Me.tsf_equity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_equity.Width = 75
        '
        'ad_chgduetodiv
        '
        Me.ad_chgduetodiv.DataPropertyName = "ad_chgduetodiv"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetodiv.DefaultCellStyle = DataGridViewCellStyle29
        Me.ad_chgduetodiv.HeaderText = "Dividend paid"
        Me.ad_chgduetodiv.Name = "ad_chgduetodiv"
        Me.ad_chgduetodiv.ReadOnly = True
        Me.ad_chgduetodiv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetodiv.Width = 75
        '
        'ad_chgduetocv
        '
        Me.ad_chgduetocv.DataPropertyName = "ad_chgduetocv"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetocv.DefaultCellStyle = DataGridViewCellStyle30
        Me.ad_chgduetocv.HeaderText = "Company value changes"
        Me.ad_chgduetocv.Name = "ad_chgduetocv"
        Me.ad_chgduetocv.ReadOnly = True
        Me.ad_chgduetocv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetocv.Width = 75
        '
        'ad_chgduetofm
        '
        Me.ad_chgduetofm.DataPropertyName = "ad_chgduetofm"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetofm.DefaultCellStyle = DataGridViewCellStyle31
        Me.ad_chgduetofm.HeaderText = "Forward margin changes"
        Me.ad_chgduetofm.Name = "ad_chgduetofm"
        Me.ad_chgduetofm.ReadOnly = True
        Me.ad_chgduetofm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetofm.Width = 75
        '
        'ad_chgduetogr
        '
        Me.ad_chgduetogr.DataPropertyName = "ad_chgduetogr"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetogr.DefaultCellStyle = DataGridViewCellStyle32
        Me.ad_chgduetogr.HeaderText = "Gearing ratio changes"
        Me.ad_chgduetogr.Name = "ad_chgduetogr"
        Me.ad_chgduetogr.ReadOnly = True
        Me.ad_chgduetogr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetogr.Width = 75
        '
        'ad_chgduetowe
        '
        Me.ad_chgduetowe.DataPropertyName = "ad_chgduetowe"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetowe.DefaultCellStyle = DataGridViewCellStyle33
        Me.ad_chgduetowe.HeaderText = "World events"
        Me.ad_chgduetowe.Name = "ad_chgduetowe"
        Me.ad_chgduetowe.ReadOnly = True
        Me.ad_chgduetowe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetowe.Width = 75
        '
        'Pan_Shr_Oth
        '
        Me.Pan_Shr_Oth.Controls.Add(Me.Label50)
        Me.Pan_Shr_Oth.Controls.Add(Me.Label49)
        Me.Pan_Shr_Oth.Controls.Add(Me.Label53)
        Me.Pan_Shr_Oth.Controls.Add(Me.DGV_Shr_Oth)
        Me.Pan_Shr_Oth.Location = New System.Drawing.Point(1, 48)
        Me.Pan_Shr_Oth.Name = "Pan_Shr_Oth"
        Me.Pan_Shr_Oth.Size = New System.Drawing.Size(982, 518)
        Me.Pan_Shr_Oth.TabIndex = 60
        Me.Pan_Shr_Oth.Visible = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(648, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(299, 15)
        Me.Label50.TabIndex = 126
        Me.Label50.Text = "Gearing ratio"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(348, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(299, 15)
        Me.Label49.TabIndex = 125
        Me.Label49.Text = "Forward margin"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(47, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(300, 15)
        Me.Label53.TabIndex = 124
        Me.Label53.Text = "Company value"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Shr_Oth
        '
        Me.DGV_Shr_Oth.AllowUserToAddRows = False
        Me.DGV_Shr_Oth.AllowUserToDeleteRows = False
        Me.DGV_Shr_Oth.AllowUserToResizeColumns = False
        Me.DGV_Shr_Oth.AllowUserToResizeRows = False
        Me.DGV_Shr_Oth.AutoGenerateColumns = False
        Me.DGV_Shr_Oth.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Shr_Oth.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Shr_Oth.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.DGV_Shr_Oth.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Shr_Oth.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per_shr_oth, Me.per_status_shr_oth, Me.per_yearqtr_shr_oth, Me.tsf_initcompvalue_shr_oth, Me.ad_perchgcompvalue_shr_oth, Me.tsf_compvalue_shr_oth, Me.ad_chgduetocv_shr_oth, Me.tsf_initfwdmrg, Me.ad_perchgfwdmrg, Me.tsf_fwdmrg_shr_oth, Me.ad_chgduetofm_shr_oth, Me.tsf_initgr_shr_oth, Me.AdChangeGrowthColumn, Me.TransferGrowthShareOtherColumn, Me.ad_chgduetogr_shr_oth})
        Me.DGV_Shr_Oth.DataSource = Me.BindingSource_Shr
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Shr_Oth.DefaultCellStyle = DataGridViewCellStyle35
        Me.DGV_Shr_Oth.Enabled = False
        Me.DGV_Shr_Oth.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Shr_Oth.Location = New System.Drawing.Point(1, 18)
        Me.DGV_Shr_Oth.MultiSelect = False
        Me.DGV_Shr_Oth.Name = "DGV_Shr_Oth"
        Me.DGV_Shr_Oth.ReadOnly = True
        Me.DGV_Shr_Oth.RowHeadersVisible = False
        Me.DGV_Shr_Oth.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Shr_Oth.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Shr_Oth.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Shr_Oth.Size = New System.Drawing.Size(961, 490)
        Me.DGV_Shr_Oth.TabIndex = 4
        '
        'tsf_per_shr_oth
        '
        Me.tsf_per_shr_oth.DataPropertyName = "tsf_per"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tsf_per_shr_oth.DefaultCellStyle = DataGridViewCellStyle36
        Me.tsf_per_shr_oth.HeaderText = "Period"
        Me.tsf_per_shr_oth.Name = "tsf_per_shr_oth"
        Me.tsf_per_shr_oth.ReadOnly = True
        Me.tsf_per_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_per_shr_oth.Width = 45
        '
        'per_status_shr_oth
        '
        Me.per_status_shr_oth.DataPropertyName = "per_status"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status_shr_oth.DefaultCellStyle = DataGridViewCellStyle37
        Me.per_status_shr_oth.HeaderText = "Status"
        Me.per_status_shr_oth.Name = "per_status_shr_oth"
        Me.per_status_shr_oth.ReadOnly = True
        Me.per_status_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status_shr_oth.Visible = False
        Me.per_status_shr_oth.Width = 80
        '
        'per_yearqtr_shr_oth
        '
        Me.per_yearqtr_shr_oth.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr_shr_oth.DefaultCellStyle = DataGridViewCellStyle38
        Me.per_yearqtr_shr_oth.HeaderText = "Year/qtr"
        Me.per_yearqtr_shr_oth.Name = "per_yearqtr_shr_oth"
        Me.per_yearqtr_shr_oth.ReadOnly = True
        Me.per_yearqtr_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr_shr_oth.Visible = False
        Me.per_yearqtr_shr_oth.Width = 70
        '
        'tsf_initcompvalue_shr_oth
        '
        Me.tsf_initcompvalue_shr_oth.DataPropertyName = "tsf_initcompvalue"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initcompvalue_shr_oth.DefaultCellStyle = DataGridViewCellStyle39
        Me.tsf_initcompvalue_shr_oth.HeaderText = "Start of the period"
        Me.tsf_initcompvalue_shr_oth.Name = "tsf_initcompvalue_shr_oth"
        Me.tsf_initcompvalue_shr_oth.ReadOnly = True
        Me.tsf_initcompvalue_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initcompvalue_shr_oth.Width = 75
        '
        'ad_perchgcompvalue_shr_oth
        '
        Me.ad_perchgcompvalue_shr_oth.DataPropertyName = "ad_perchgcompvalue"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perchgcompvalue_shr_oth.DefaultCellStyle = DataGridViewCellStyle40
        Me.ad_perchgcompvalue_shr_oth.HeaderText = "% change"
        Me.ad_perchgcompvalue_shr_oth.Name = "ad_perchgcompvalue_shr_oth"
        Me.ad_perchgcompvalue_shr_oth.ReadOnly = True
        Me.ad_perchgcompvalue_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchgcompvalue_shr_oth.Width = 75
        '
        'tsf_compvalue_shr_oth
        '
        Me.tsf_compvalue_shr_oth.DataPropertyName = "tsf_compvalue"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_compvalue_shr_oth.DefaultCellStyle = DataGridViewCellStyle41
        Me.tsf_compvalue_shr_oth.HeaderText = "End of the period"
        Me.tsf_compvalue_shr_oth.Name = "tsf_compvalue_shr_oth"
        Me.tsf_compvalue_shr_oth.ReadOnly = True
        Me.tsf_compvalue_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_compvalue_shr_oth.Width = 75
        '
        'ad_chgduetocv_shr_oth
        '
        Me.ad_chgduetocv_shr_oth.DataPropertyName = "ad_chgduetocv"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetocv_shr_oth.DefaultCellStyle = DataGridViewCellStyle42
        Me.ad_chgduetocv_shr_oth.HeaderText = "% change in share price"
        Me.ad_chgduetocv_shr_oth.Name = "ad_chgduetocv_shr_oth"
        Me.ad_chgduetocv_shr_oth.ReadOnly = True
        Me.ad_chgduetocv_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetocv_shr_oth.Width = 75
        '
        'tsf_initfwdmrg
        '
        Me.tsf_initfwdmrg.DataPropertyName = "tsf_initfwdmrg"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initfwdmrg.DefaultCellStyle = DataGridViewCellStyle43
        Me.tsf_initfwdmrg.HeaderText = "Start of period"
        Me.tsf_initfwdmrg.Name = "tsf_initfwdmrg"
        Me.tsf_initfwdmrg.ReadOnly = True
        Me.tsf_initfwdmrg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initfwdmrg.Width = 75
        '
        'ad_perchgfwdmrg
        '
        Me.ad_perchgfwdmrg.DataPropertyName = "ad_perchgfwdmrg"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perchgfwdmrg.DefaultCellStyle = DataGridViewCellStyle44
        Me.ad_perchgfwdmrg.HeaderText = "% change"
        Me.ad_perchgfwdmrg.Name = "ad_perchgfwdmrg"
        Me.ad_perchgfwdmrg.ReadOnly = True
        Me.ad_perchgfwdmrg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchgfwdmrg.Width = 75
        '
        'tsf_fwdmrg_shr_oth
        '
        Me.tsf_fwdmrg_shr_oth.DataPropertyName = "tsf_fwdmrg"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_fwdmrg_shr_oth.DefaultCellStyle = DataGridViewCellStyle45
        Me.tsf_fwdmrg_shr_oth.HeaderText = "End of period"
        Me.tsf_fwdmrg_shr_oth.Name = "tsf_fwdmrg_shr_oth"
        Me.tsf_fwdmrg_shr_oth.ReadOnly = True
        Me.tsf_fwdmrg_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_fwdmrg_shr_oth.Width = 75
        '
        'ad_chgduetofm_shr_oth
        '
        Me.ad_chgduetofm_shr_oth.DataPropertyName = "ad_chgduetofm"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetofm_shr_oth.DefaultCellStyle = DataGridViewCellStyle46
        Me.ad_chgduetofm_shr_oth.HeaderText = "% change in share price"
        Me.ad_chgduetofm_shr_oth.Name = "ad_chgduetofm_shr_oth"
        Me.ad_chgduetofm_shr_oth.ReadOnly = True
        Me.ad_chgduetofm_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetofm_shr_oth.Width = 75
        '
        'tsf_initgr_shr_oth
        '
        Me.tsf_initgr_shr_oth.DataPropertyName = "tsf_initgr"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initgr_shr_oth.DefaultCellStyle = DataGridViewCellStyle47
        Me.tsf_initgr_shr_oth.HeaderText = "Start of period"
        Me.tsf_initgr_shr_oth.Name = "tsf_initgr_shr_oth"
        Me.tsf_initgr_shr_oth.ReadOnly = True
        Me.tsf_initgr_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initgr_shr_oth.Width = 75
        '
        'AdChangeGrowthColumn
        '
        Me.AdChangeGrowthColumn.DataPropertyName = "ad_chggr"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AdChangeGrowthColumn.DefaultCellStyle = DataGridViewCellStyle48
        Me.AdChangeGrowthColumn.HeaderText = "Change"
        Me.AdChangeGrowthColumn.Name = "ad_chggr"
        Me.AdChangeGrowthColumn.ReadOnly = True
        Me.AdChangeGrowthColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AdChangeGrowthColumn.Width = 75
        '
        'TransferGrowthShareOtherColumn
        '
        Me.TransferGrowthShareOtherColumn.DataPropertyName = "tsf_gr"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TransferGrowthShareOtherColumn.DefaultCellStyle = DataGridViewCellStyle49
        Me.TransferGrowthShareOtherColumn.HeaderText = "End of period"
        Me.TransferGrowthShareOtherColumn.Name = "tsf_gr_shr_oth"
        Me.TransferGrowthShareOtherColumn.ReadOnly = True
        Me.TransferGrowthShareOtherColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TransferGrowthShareOtherColumn.Width = 75
        '
        'ad_chgduetogr_shr_oth
        '
        Me.ad_chgduetogr_shr_oth.DataPropertyName = "ad_chgduetogr"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetogr_shr_oth.DefaultCellStyle = DataGridViewCellStyle50
        Me.ad_chgduetogr_shr_oth.HeaderText = "% change in share price"
        Me.ad_chgduetogr_shr_oth.Name = "ad_chgduetogr_shr_oth"
        Me.ad_chgduetogr_shr_oth.ReadOnly = True
        Me.ad_chgduetogr_shr_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetogr_shr_oth.Width = 75
        '
        'Pan_Shr_Div
        '
        Me.Pan_Shr_Div.Controls.Add(Me.Label52)
        Me.Pan_Shr_Div.Controls.Add(Me.DGV_Shr_Div)
        Me.Pan_Shr_Div.Location = New System.Drawing.Point(1, 48)
        Me.Pan_Shr_Div.Name = "Pan_Shr_Div"
        Me.Pan_Shr_Div.Size = New System.Drawing.Size(982, 518)
        Me.Pan_Shr_Div.TabIndex = 139
        Me.Pan_Shr_Div.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(197, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(469, 15)
        Me.Label52.TabIndex = 124
        Me.Label52.Text = "Dividend paid to shareholders"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Shr_Div
        '
        Me.DGV_Shr_Div.AllowUserToAddRows = False
        Me.DGV_Shr_Div.AllowUserToDeleteRows = False
        Me.DGV_Shr_Div.AllowUserToResizeColumns = False
        Me.DGV_Shr_Div.AllowUserToResizeRows = False
        Me.DGV_Shr_Div.AutoGenerateColumns = False
        Me.DGV_Shr_Div.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Shr_Div.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Shr_Div.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.DGV_Shr_Div.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Shr_Div.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per_shr_div, Me.per_status_shr_div, Me.per_yearqtr_shr_div, Me.tsf_initshrexpleveldesc, Me.tsf_initequity, Me.tsf_divpaid, Me.tsf_divperequity, Me.ad_chgduetodiv_shr_div})
        Me.DGV_Shr_Div.DataSource = Me.BindingSource_Shr
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Shr_Div.DefaultCellStyle = DataGridViewCellStyle52
        Me.DGV_Shr_Div.Enabled = False
        Me.DGV_Shr_Div.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Shr_Div.Location = New System.Drawing.Point(1, 18)
        Me.DGV_Shr_Div.MultiSelect = False
        Me.DGV_Shr_Div.Name = "DGV_Shr_Div"
        Me.DGV_Shr_Div.ReadOnly = True
        Me.DGV_Shr_Div.RowHeadersVisible = False
        Me.DGV_Shr_Div.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Shr_Div.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Shr_Div.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Shr_Div.Size = New System.Drawing.Size(670, 490)
        Me.DGV_Shr_Div.TabIndex = 50
        '
        'tsf_per_shr_div
        '
        Me.tsf_per_shr_div.DataPropertyName = "tsf_per"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tsf_per_shr_div.DefaultCellStyle = DataGridViewCellStyle53
        Me.tsf_per_shr_div.HeaderText = "Period"
        Me.tsf_per_shr_div.Name = "tsf_per_shr_div"
        Me.tsf_per_shr_div.ReadOnly = True
        Me.tsf_per_shr_div.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_per_shr_div.Width = 45
        '
        'per_status_shr_div
        '
        Me.per_status_shr_div.DataPropertyName = "per_status"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status_shr_div.DefaultCellStyle = DataGridViewCellStyle54
        Me.per_status_shr_div.HeaderText = "Status"
        Me.per_status_shr_div.Name = "per_status_shr_div"
        Me.per_status_shr_div.ReadOnly = True
        Me.per_status_shr_div.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status_shr_div.Width = 80
        '
        'per_yearqtr_shr_div
        '
        Me.per_yearqtr_shr_div.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr_shr_div.DefaultCellStyle = DataGridViewCellStyle55
        Me.per_yearqtr_shr_div.HeaderText = "Year/qtr"
        Me.per_yearqtr_shr_div.Name = "per_yearqtr_shr_div"
        Me.per_yearqtr_shr_div.ReadOnly = True
        Me.per_yearqtr_shr_div.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr_shr_div.Width = 70
        '
        'tsf_initshrexpleveldesc
        '
        Me.tsf_initshrexpleveldesc.DataPropertyName = "tsf_initshrexpleveldesc"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tsf_initshrexpleveldesc.DefaultCellStyle = DataGridViewCellStyle56
        Me.tsf_initshrexpleveldesc.HeaderText = "Shareholder expectation"
        Me.tsf_initshrexpleveldesc.Name = "tsf_initshrexpleveldesc"
        Me.tsf_initshrexpleveldesc.ReadOnly = True
        Me.tsf_initshrexpleveldesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initshrexpleveldesc.Width = 170
        '
        'tsf_initequity
        '
        Me.tsf_initequity.DataPropertyName = "tsf_initequity"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_initequity.DefaultCellStyle = DataGridViewCellStyle57
        Me.tsf_initequity.HeaderText = "Initial equity"
        Me.tsf_initequity.Name = "tsf_initequity"
        Me.tsf_initequity.ReadOnly = True
        Me.tsf_initequity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initequity.Width = 75
        '
        'tsf_divpaid
        '
        Me.tsf_divpaid.DataPropertyName = "tsf_divpaid"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_divpaid.DefaultCellStyle = DataGridViewCellStyle58
        Me.tsf_divpaid.HeaderText = "Dividend paid"
        Me.tsf_divpaid.Name = "tsf_divpaid"
        Me.tsf_divpaid.ReadOnly = True
        Me.tsf_divpaid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_divpaid.Width = 75
        '
        'tsf_divperequity
        '
        Me.tsf_divperequity.DataPropertyName = "tsf_divperequity"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsf_divperequity.DefaultCellStyle = DataGridViewCellStyle59
        Me.tsf_divperequity.HeaderText = "Dividend % of equity"
        Me.tsf_divperequity.Name = "tsf_divperequity"
        Me.tsf_divperequity.ReadOnly = True
        Me.tsf_divperequity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_divperequity.Width = 75
        '
        'ad_chgduetodiv_shr_div
        '
        Me.ad_chgduetodiv_shr_div.DataPropertyName = "ad_chgduetodiv"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetodiv_shr_div.DefaultCellStyle = DataGridViewCellStyle60
        Me.ad_chgduetodiv_shr_div.HeaderText = "Change in share price"
        Me.ad_chgduetodiv_shr_div.Name = "ad_chgduetodiv_shr_div"
        Me.ad_chgduetodiv_shr_div.ReadOnly = True
        Me.ad_chgduetodiv_shr_div.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetodiv_shr_div.Width = 75
        '
        'Pan_Inv
        '
        Me.Pan_Inv.Controls.Add(Me.LB_Inv)
        Me.Pan_Inv.Controls.Add(Me.Pan_Inv_Sum)
        Me.Pan_Inv.Controls.Add(Me.Pan_Inv_Ind_Details)
        Me.Pan_Inv.Controls.Add(Me.Pan_Inv_Ind_Per)
        Me.Pan_Inv.Controls.Add(Me.Pan_Inv_Ind_Job)
        Me.Pan_Inv.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Inv.Name = "Pan_Inv"
        Me.Pan_Inv.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Inv.TabIndex = 146
        '
        'Pan_Inv_Ind_Details
        '
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benrc_tot)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benbc_tot)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benpertot_ws)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benrc_ws)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benbc_ws)

    End Sub

End Class
