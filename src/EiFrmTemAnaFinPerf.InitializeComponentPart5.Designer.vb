Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaFinPerf))
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'Dgv_Inv_Sum_Det
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Inv_Sum_Det.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.Dgv_Inv_Sum_Det.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Inv_Sum_Det.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.inv_name, Me.TotalInvestmentPercentColumn, Me.ti_initialvalue, Me.ti_incinvest, Me.ti_redinvest, Me.ti_reqvalue, Me.goesbust, Me.ti_bustvalue, Me.ti_return, Me.ti_retvalue, Me.ti_finalvalue, Me.ti_redinbuildcost, Me.ti_redinriskcost, Me.ti_redinjobdelay, Me.ti_goesbust})
        Me.Dgv_Inv_Sum_Det.DataSource = Me.BindingSource_Inv_Sum_Det
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Inv_Sum_Det.DefaultCellStyle = DataGridViewCellStyle19
        Me.Dgv_Inv_Sum_Det.Enabled = False
        Me.Dgv_Inv_Sum_Det.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Inv_Sum_Det.Location = New System.Drawing.Point(1, 16)
        Me.Dgv_Inv_Sum_Det.MultiSelect = False
        Me.Dgv_Inv_Sum_Det.Name = "Dgv_Inv_Sum_Det"
        Me.Dgv_Inv_Sum_Det.ReadOnly = True
        Me.Dgv_Inv_Sum_Det.RowHeadersVisible = False
        Me.Dgv_Inv_Sum_Det.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Inv_Sum_Det.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Inv_Sum_Det.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Inv_Sum_Det.Size = New System.Drawing.Size(977, 180)
        Me.Dgv_Inv_Sum_Det.TabIndex = 126
        '
        'inv_name
        '
        Me.inv_name.DataPropertyName = "inv_name"
        Me.inv_name.HeaderText = "Name"
        Me.inv_name.Name = "inv_name"
        Me.inv_name.ReadOnly = True
        Me.inv_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_name.Width = 195
        '
        'TotalInvestmentPercentColumn
        '
        Me.TotalInvestmentPercentColumn.DataPropertyName = "ti_per"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TotalInvestmentPercentColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.TotalInvestmentPercentColumn.HeaderText = "Per"
        Me.TotalInvestmentPercentColumn.Name = "ti_per"
        Me.TotalInvestmentPercentColumn.ReadOnly = True
        Me.TotalInvestmentPercentColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TotalInvestmentPercentColumn.Width = 30
        '
        'ti_initialvalue
        '
        Me.ti_initialvalue.DataPropertyName = "ti_initialvalue"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "###,##0"
        Me.ti_initialvalue.DefaultCellStyle = DataGridViewCellStyle26
        Me.ti_initialvalue.HeaderText = "Initial value"
        Me.ti_initialvalue.Name = "ti_initialvalue"
        Me.ti_initialvalue.ReadOnly = True
        Me.ti_initialvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_initialvalue.Width = 70
        '
        'ti_incinvest
        '
        Me.ti_incinvest.DataPropertyName = "ti_incinvest"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "###,##0"
        Me.ti_incinvest.DefaultCellStyle = DataGridViewCellStyle27
        Me.ti_incinvest.HeaderText = "Increase by"
        Me.ti_incinvest.Name = "ti_incinvest"
        Me.ti_incinvest.ReadOnly = True
        Me.ti_incinvest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_incinvest.Width = 60
        '
        'ti_redinvest
        '
        Me.ti_redinvest.DataPropertyName = "ti_redinvest"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "###,##0"
        Me.ti_redinvest.DefaultCellStyle = DataGridViewCellStyle15
        Me.ti_redinvest.HeaderText = "Reduce by"
        Me.ti_redinvest.Name = "ti_redinvest"
        Me.ti_redinvest.ReadOnly = True
        Me.ti_redinvest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_redinvest.Width = 60
        '
        'ti_reqvalue
        '
        Me.ti_reqvalue.DataPropertyName = "ti_reqvalue"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "###,##0"
        Me.ti_reqvalue.DefaultCellStyle = DataGridViewCellStyle9
        Me.ti_reqvalue.HeaderText = "Required value"
        Me.ti_reqvalue.Name = "ti_reqvalue"
        Me.ti_reqvalue.ReadOnly = True
        Me.ti_reqvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_reqvalue.Width = 70
        '
        'goesbust
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.goesbust.DefaultCellStyle = DataGridViewCellStyle13
        Me.goesbust.HeaderText = "Cease trading"
        Me.goesbust.Name = "goesbust"
        Me.goesbust.ReadOnly = True
        Me.goesbust.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.goesbust.Width = 50
        '
        'ti_bustvalue
        '
        Me.ti_bustvalue.DataPropertyName = "ti_bustvalue"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "###,##0"
        Me.ti_bustvalue.DefaultCellStyle = DataGridViewCellStyle10
        Me.ti_bustvalue.HeaderText = "Money recovered"
        Me.ti_bustvalue.Name = "ti_bustvalue"
        Me.ti_bustvalue.ReadOnly = True
        Me.ti_bustvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_bustvalue.Width = 70
        '
        'ti_return
        '
        Me.ti_return.DataPropertyName = "ti_return"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "##0.00 \%"
        Me.ti_return.DefaultCellStyle = DataGridViewCellStyle11
        Me.ti_return.HeaderText = "% return"
        Me.ti_return.Name = "ti_return"
        Me.ti_return.ReadOnly = True
        Me.ti_return.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_return.Width = 50
        '
        'ti_retvalue
        '
        Me.ti_retvalue.DataPropertyName = "ti_retvalue"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "###,##0"
        Me.ti_retvalue.DefaultCellStyle = DataGridViewCellStyle12
        Me.ti_retvalue.HeaderText = "Return value"
        Me.ti_retvalue.Name = "ti_retvalue"
        Me.ti_retvalue.ReadOnly = True
        Me.ti_retvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_retvalue.Width = 50
        '
        'ti_finalvalue
        '
        Me.ti_finalvalue.DataPropertyName = "ti_finalvalue"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "###,##0"
        Me.ti_finalvalue.DefaultCellStyle = DataGridViewCellStyle3
        Me.ti_finalvalue.HeaderText = "Final value"
        Me.ti_finalvalue.Name = "ti_finalvalue"
        Me.ti_finalvalue.ReadOnly = True
        Me.ti_finalvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_finalvalue.Width = 70
        '
        'ti_redinbuildcost
        '
        Me.ti_redinbuildcost.DataPropertyName = "ti_redinbuildcost"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "###,##0"
        Me.ti_redinbuildcost.DefaultCellStyle = DataGridViewCellStyle4
        Me.ti_redinbuildcost.HeaderText = "Build cost reduction"
        Me.ti_redinbuildcost.Name = "ti_redinbuildcost"
        Me.ti_redinbuildcost.ReadOnly = True
        Me.ti_redinbuildcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_redinbuildcost.Width = 65
        '
        'ti_redinriskcost
        '
        Me.ti_redinriskcost.DataPropertyName = "ti_redinriskcost"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "###,##0"
        Me.ti_redinriskcost.DefaultCellStyle = DataGridViewCellStyle5
        Me.ti_redinriskcost.HeaderText = "Risk cost reduction"
        Me.ti_redinriskcost.Name = "ti_redinriskcost"
        Me.ti_redinriskcost.ReadOnly = True
        Me.ti_redinriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_redinriskcost.Width = 65
        '
        'ti_redinjobdelay
        '
        Me.ti_redinjobdelay.DataPropertyName = "ti_redinjobdelay"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "##0.0"
        Me.ti_redinjobdelay.DefaultCellStyle = DataGridViewCellStyle6
        Me.ti_redinjobdelay.HeaderText = "Delay reduction (periods)"
        Me.ti_redinjobdelay.Name = "ti_redinjobdelay"
        Me.ti_redinjobdelay.ReadOnly = True
        Me.ti_redinjobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_redinjobdelay.Width = 65
        '
        'ti_goesbust
        '
        Me.ti_goesbust.DataPropertyName = "ti_goesbust"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ti_goesbust.DefaultCellStyle = DataGridViewCellStyle7
        Me.ti_goesbust.HeaderText = "Cease trading"
        Me.ti_goesbust.Name = "ti_goesbust"
        Me.ti_goesbust.ReadOnly = True
        Me.ti_goesbust.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ti_goesbust.Visible = False
        Me.ti_goesbust.Width = 40
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(1, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(195, 15)
        Me.Label61.TabIndex = 125
        Me.Label61.Text = "Investment details"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(566, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(335, 15)
        Me.Label57.TabIndex = 127
        Me.Label57.Text = "Benefits for jobs in progress"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(696, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(130, 15)
        Me.Label56.TabIndex = 126
        Me.Label56.Text = "Risk cost"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(566, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(129, 15)
        Me.Label55.TabIndex = 125
        Me.Label55.Text = "Build cost"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(195, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(370, 15)
        Me.Label54.TabIndex = 124
        Me.Label54.Text = "Investment details"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Inv_Sum
        '
        Me.DGV_Inv_Sum.AllowUserToAddRows = False
        Me.DGV_Inv_Sum.AllowUserToDeleteRows = False
        Me.DGV_Inv_Sum.AllowUserToResizeColumns = False
        Me.DGV_Inv_Sum.AllowUserToResizeRows = False
        Me.DGV_Inv_Sum.AutoGenerateColumns = False
        Me.DGV_Inv_Sum.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Inv_Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Inv_Sum.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DGV_Inv_Sum.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Inv_Sum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per_inv_sum, Me.per_status_inv_sum, Me.per_yearqtr_inv_sum, Me.ad_numinvmade, Me.ad_numceasetrading, Me.ad_amountinvested, Me.ad_returnvalue, Me.ad_jobcost, Me.ad_returnperjobcost, Me.ad_buildcostreduction, Me.ad_bcredperjobcost, Me.ad_riskcostreduction, Me.ad_rcredperjobcost, Me.ad_delayreduction})
        Me.DGV_Inv_Sum.DataSource = Me.BindingSource_Inv_Sum
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Inv_Sum.DefaultCellStyle = DataGridViewCellStyle34
        Me.DGV_Inv_Sum.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Inv_Sum.Location = New System.Drawing.Point(0, 32)
        Me.DGV_Inv_Sum.MultiSelect = False
        Me.DGV_Inv_Sum.Name = "DGV_Inv_Sum"
        Me.DGV_Inv_Sum.ReadOnly = True
        Me.DGV_Inv_Sum.RowHeadersVisible = False
        Me.DGV_Inv_Sum.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Inv_Sum.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Inv_Sum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Inv_Sum.Size = New System.Drawing.Size(920, 313)
        Me.DGV_Inv_Sum.TabIndex = 72
        '
        'tsf_per_inv_sum
        '
        Me.tsf_per_inv_sum.DataPropertyName = "tsf_per"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tsf_per_inv_sum.DefaultCellStyle = DataGridViewCellStyle29
        Me.tsf_per_inv_sum.HeaderText = "Period"
        Me.tsf_per_inv_sum.Name = "tsf_per_inv_sum"
        Me.tsf_per_inv_sum.ReadOnly = True
        Me.tsf_per_inv_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_per_inv_sum.Width = 45
        '
        'per_status_inv_sum
        '
        Me.per_status_inv_sum.DataPropertyName = "per_status"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status_inv_sum.DefaultCellStyle = DataGridViewCellStyle36
        Me.per_status_inv_sum.HeaderText = "Status"
        Me.per_status_inv_sum.Name = "per_status_inv_sum"
        Me.per_status_inv_sum.ReadOnly = True
        Me.per_status_inv_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status_inv_sum.Width = 80
        '
        'per_yearqtr_inv_sum
        '
        Me.per_yearqtr_inv_sum.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr_inv_sum.DefaultCellStyle = DataGridViewCellStyle30
        Me.per_yearqtr_inv_sum.HeaderText = "Year/qtr"
        Me.per_yearqtr_inv_sum.Name = "per_yearqtr_inv_sum"
        Me.per_yearqtr_inv_sum.ReadOnly = True
        Me.per_yearqtr_inv_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr_inv_sum.Width = 70
        '
        'ad_numinvmade
        '
        Me.ad_numinvmade.DataPropertyName = "ad_numinvmade"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numinvmade.DefaultCellStyle = DataGridViewCellStyle31
        Me.ad_numinvmade.HeaderText = "No. made"
        Me.ad_numinvmade.Name = "ad_numinvmade"
        Me.ad_numinvmade.ReadOnly = True
        Me.ad_numinvmade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numinvmade.Width = 50
        '
        'ad_numceasetrading
        '
        Me.ad_numceasetrading.DataPropertyName = "ad_numceasetrading"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numceasetrading.DefaultCellStyle = DataGridViewCellStyle32
        Me.ad_numceasetrading.HeaderText = "No. cease trading"
        Me.ad_numceasetrading.Name = "ad_numceasetrading"
        Me.ad_numceasetrading.ReadOnly = True
        Me.ad_numceasetrading.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numceasetrading.Width = 50
        '
        'ad_amountinvested
        '
        Me.ad_amountinvested.DataPropertyName = "ad_amountinvested"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_amountinvested.DefaultCellStyle = DataGridViewCellStyle33
        Me.ad_amountinvested.HeaderText = "Amount invested"
        Me.ad_amountinvested.Name = "ad_amountinvested"
        Me.ad_amountinvested.ReadOnly = True
        Me.ad_amountinvested.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_amountinvested.Width = 75
        '
        'ad_returnvalue
        '
        Me.ad_returnvalue.DataPropertyName = "ad_returnvalue"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_returnvalue.DefaultCellStyle = DataGridViewCellStyle35
        Me.ad_returnvalue.HeaderText = "Return value"
        Me.ad_returnvalue.Name = "ad_returnvalue"
        Me.ad_returnvalue.ReadOnly = True
        Me.ad_returnvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_returnvalue.Width = 60
        '
        'ad_jobcost
        '
        Me.ad_jobcost.DataPropertyName = "ad_jobcost"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_jobcost.DefaultCellStyle = DataGridViewCellStyle37
        Me.ad_jobcost.HeaderText = "Total job cost"
        Me.ad_jobcost.Name = "ad_jobcost"
        Me.ad_jobcost.ReadOnly = True
        Me.ad_jobcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobcost.Width = 75
        '
        'ad_returnperjobcost
        '
        Me.ad_returnperjobcost.DataPropertyName = "ad_returnperjobcost"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_returnperjobcost.DefaultCellStyle = DataGridViewCellStyle39
        Me.ad_returnperjobcost.HeaderText = "Return % of job cost"
        Me.ad_returnperjobcost.Name = "ad_returnperjobcost"
        Me.ad_returnperjobcost.ReadOnly = True
        Me.ad_returnperjobcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_returnperjobcost.Width = 60
        '
        'ad_buildcostreduction
        '
        Me.ad_buildcostreduction.DataPropertyName = "ad_buildcostreduction"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_buildcostreduction.DefaultCellStyle = DataGridViewCellStyle40
        Me.ad_buildcostreduction.HeaderText = "Build cost reduction"
        Me.ad_buildcostreduction.Name = "ad_buildcostreduction"
        Me.ad_buildcostreduction.ReadOnly = True
        Me.ad_buildcostreduction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_buildcostreduction.Width = 70
        '
        'ad_bcredperjobcost
        '
        Me.ad_bcredperjobcost.DataPropertyName = "ad_bcredperjobcost"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_bcredperjobcost.DefaultCellStyle = DataGridViewCellStyle41
        Me.ad_bcredperjobcost.HeaderText = "% of job cost"
        Me.ad_bcredperjobcost.Name = "ad_bcredperjobcost"
        Me.ad_bcredperjobcost.ReadOnly = True
        Me.ad_bcredperjobcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bcredperjobcost.Width = 60
        '
        'ad_riskcostreduction
        '
        Me.ad_riskcostreduction.DataPropertyName = "ad_riskcostreduction"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_riskcostreduction.DefaultCellStyle = DataGridViewCellStyle16
        Me.ad_riskcostreduction.HeaderText = "Risk cost reduction"
        Me.ad_riskcostreduction.Name = "ad_riskcostreduction"
        Me.ad_riskcostreduction.ReadOnly = True
        Me.ad_riskcostreduction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_riskcostreduction.Width = 70
        '
        'ad_rcredperjobcost
        '
        Me.ad_rcredperjobcost.DataPropertyName = "ad_rcredperjobcost"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_rcredperjobcost.DefaultCellStyle = DataGridViewCellStyle17
        Me.ad_rcredperjobcost.HeaderText = "% of job cost"
        Me.ad_rcredperjobcost.Name = "ad_rcredperjobcost"
        Me.ad_rcredperjobcost.ReadOnly = True
        Me.ad_rcredperjobcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_rcredperjobcost.Width = 60
        '
        'ad_delayreduction
        '
        Me.ad_delayreduction.DataPropertyName = "ad_delayreduction"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_delayreduction.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_delayreduction.HeaderText = "Delay reduction (periods)"
        Me.ad_delayreduction.Name = "ad_delayreduction"
        Me.ad_delayreduction.ReadOnly = True
        Me.ad_delayreduction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_delayreduction.Width = 75
        '
        'EiFrmTemAnaFinPerf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_choice_inv)
        Me.Controls.Add(Me.lbl_choice_shr)
        Me.Controls.Add(Me.lbl_choice_op)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Pan_Inv)
        Me.Controls.Add(Me.Pan_Shr)
        Me.Controls.Add(Me.Pan_Op)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaFinPerf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Financial performance"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Bindingsource_Op, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Shr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Inv_Ind_Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Inv_Sum_Det, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Inv_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Inv_Ind_Job, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Op.ResumeLayout(False)
        Me.Pan_Op_Sum.ResumeLayout(False)
        CType(Me.Dgv_Op_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Op_Sum_Details.ResumeLayout(False)
        Me.Pan_Op_Sum_Details.PerformLayout()
        Me.Pan_Op_Al.ResumeLayout(False)
        Me.Pan_Op_Al_Details.ResumeLayout(False)
        Me.Pan_Op_Al_Details.PerformLayout()
        CType(Me.DGV_Op_Al, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Shr.ResumeLayout(False)
        Me.Pan_Shr_Sum.ResumeLayout(False)
        CType(Me.DGV_Shr_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Shr_Oth.ResumeLayout(False)
        CType(Me.DGV_Shr_Oth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Shr_Div.ResumeLayout(False)
        CType(Me.DGV_Shr_Div, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Inv.ResumeLayout(False)
        Me.Pan_Inv_Ind_Details.ResumeLayout(False)
        Me.Pan_Inv_Ind_Details.PerformLayout()
        Me.Pan_Inv_Ind_Per.ResumeLayout(False)
        CType(Me.DGV_Inv_Ind_Per, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Inv_Ind_Job.ResumeLayout(False)
        CType(Me.DGV_Inv_Ind_Job, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Inv_Sum.ResumeLayout(False)
        Me.Pan_Inv_Sum_Details.ResumeLayout(False)
        CType(Me.Dgv_Inv_Sum_Det, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Inv_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
