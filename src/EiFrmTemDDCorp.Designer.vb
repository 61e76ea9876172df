<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDCorp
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
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDCorp))
Me.DGV_Results = New System.Windows.Forms.DataGridView()
Me.tsf_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_canwostart = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_canwoperadd = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_canwoperred = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_canwoafterperchg = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_capalwrate = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_opbit = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_capalwused = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.tsf_canwocarried = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
Me.lbltsf_gp = New System.Windows.Forms.Label()
Me.Label51 = New System.Windows.Forms.Label()
Me.Pan_CapAllow = New System.Windows.Forms.Panel()
Me.Label11 = New System.Windows.Forms.Label()
Me.Label6 = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.lbltsf_overheadcost = New System.Windows.Forms.Label()
Me.Label4 = New System.Windows.Forms.Label()
Me.lbltsf_opbit = New System.Windows.Forms.Label()
Me.Label5 = New System.Windows.Forms.Label()
Me.lbltsf_capalwused = New System.Windows.Forms.Label()
Me.Label7 = New System.Windows.Forms.Label()
Me.lbltsf_opbitlesscapalw = New System.Windows.Forms.Label()
Me.Label9 = New System.Windows.Forms.Label()
Me.lbltsf_corptaxrate = New System.Windows.Forms.Label()
Me.Label8 = New System.Windows.Forms.Label()
Me.Label3 = New System.Windows.Forms.Label()
Me.lbltsf_corptaxpaid = New System.Windows.Forms.Label()
Me.Label10 = New System.Windows.Forms.Label()
Me.Btn_DD_Ca = New System.Windows.Forms.Button()
CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
Me.Pan_CapAllow.SuspendLayout()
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
DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per, Me.tsf_canwostart, Me.tsf_canwoperadd, Me.tsf_canwoperred, Me.tsf_canwoafterperchg, Me.tsf_capalwrate, Me.tsf_opbit, Me.tsf_capalwused, Me.tsf_canwocarried})
Me.DGV_Results.DataSource = Me.Bindingsource_Tsf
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
Me.DGV_Results.Location = New System.Drawing.Point(4, 38)
Me.DGV_Results.MultiSelect = False
Me.DGV_Results.Name = "DGV_Results"
Me.DGV_Results.ReadOnly = True
Me.DGV_Results.RowHeadersVisible = False
Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
Me.DGV_Results.Size = New System.Drawing.Size(636, 508)
Me.DGV_Results.TabIndex = 92
'
'tsf_per
'
Me.tsf_per.DataPropertyName = "tsf_per"
DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
Me.tsf_per.DefaultCellStyle = DataGridViewCellStyle3
Me.tsf_per.HeaderText = "Per"
Me.tsf_per.Name = "tsf_per"
Me.tsf_per.ReadOnly = True
Me.tsf_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_per.Width = 30
'
'tsf_canwostart
'
Me.tsf_canwostart.DataPropertyName = "tsf_canwostart"
DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
DataGridViewCellStyle4.Format = "###,##0"
Me.tsf_canwostart.DefaultCellStyle = DataGridViewCellStyle4
Me.tsf_canwostart.HeaderText = "Capital additions not written off at start of period "
Me.tsf_canwostart.Name = "tsf_canwostart"
Me.tsf_canwostart.ReadOnly = True
Me.tsf_canwostart.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_canwostart.Width = 75
'
'tsf_canwoperadd
'
Me.tsf_canwoperadd.DataPropertyName = "tsf_canwoperadd"
DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
DataGridViewCellStyle5.Format = "###,##0"
Me.tsf_canwoperadd.DefaultCellStyle = DataGridViewCellStyle5
Me.tsf_canwoperadd.HeaderText = "Period additions"
Me.tsf_canwoperadd.Name = "tsf_canwoperadd"
Me.tsf_canwoperadd.ReadOnly = True
Me.tsf_canwoperadd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_canwoperadd.Width = 75
'
'tsf_canwoperred
'
Me.tsf_canwoperred.DataPropertyName = "tsf_canwoperred"
DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
DataGridViewCellStyle6.Format = "###,##0"
Me.tsf_canwoperred.DefaultCellStyle = DataGridViewCellStyle6
Me.tsf_canwoperred.HeaderText = "Period reductions"
Me.tsf_canwoperred.Name = "tsf_canwoperred"
Me.tsf_canwoperred.ReadOnly = True
Me.tsf_canwoperred.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_canwoperred.Width = 75
'
'tsf_canwoafterperchg
'
Me.tsf_canwoafterperchg.DataPropertyName = "tsf_canwoafterperchg"
DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
DataGridViewCellStyle7.Format = "###,##0"
Me.tsf_canwoafterperchg.DefaultCellStyle = DataGridViewCellStyle7
Me.tsf_canwoafterperchg.HeaderText = "Capital additions still to be written off after period"
Me.tsf_canwoafterperchg.Name = "tsf_canwoafterperchg"
Me.tsf_canwoafterperchg.ReadOnly = True
Me.tsf_canwoafterperchg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_canwoafterperchg.Width = 75
'
'tsf_capalwrate
'
Me.tsf_capalwrate.DataPropertyName = "tsf_capalwrate"
DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
DataGridViewCellStyle8.Format = "##0 \%"
Me.tsf_capalwrate.DefaultCellStyle = DataGridViewCellStyle8
Me.tsf_capalwrate.HeaderText = "Capital allowance rate (% per annum)"
Me.tsf_capalwrate.Name = "tsf_capalwrate"
Me.tsf_capalwrate.ReadOnly = True
Me.tsf_capalwrate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_capalwrate.Width = 75
'
'tsf_opbit
'
Me.tsf_opbit.DataPropertyName = "tsf_opbit"
DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
DataGridViewCellStyle9.Format = "###,##0"
Me.tsf_opbit.DefaultCellStyle = DataGridViewCellStyle9
Me.tsf_opbit.HeaderText = "Oper Profit Before Interest & Tax"
Me.tsf_opbit.Name = "tsf_opbit"
Me.tsf_opbit.ReadOnly = True
Me.tsf_opbit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_opbit.Width = 75
'
'tsf_capalwused
'
Me.tsf_capalwused.DataPropertyName = "tsf_capalwused"
DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
DataGridViewCellStyle10.Format = "###,##0"
Me.tsf_capalwused.DefaultCellStyle = DataGridViewCellStyle10
Me.tsf_capalwused.HeaderText = "Capital Allowance Used"
Me.tsf_capalwused.Name = "tsf_capalwused"
Me.tsf_capalwused.ReadOnly = True
Me.tsf_capalwused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_capalwused.Width = 75
'
'tsf_canwocarried
'
Me.tsf_canwocarried.DataPropertyName = "tsf_canwocarried"
DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
DataGridViewCellStyle11.Format = "###,##0"
Me.tsf_canwocarried.DefaultCellStyle = DataGridViewCellStyle11
Me.tsf_canwocarried.HeaderText = "Capital additions not written off carried forward"
Me.tsf_canwocarried.Name = "tsf_canwocarried"
Me.tsf_canwocarried.ReadOnly = True
Me.tsf_canwocarried.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
Me.tsf_canwocarried.Width = 75
'
'Bindingsource_Tsf
'
Me.Bindingsource_Tsf.AllowNew = False
Me.Bindingsource_Tsf.Sort = ""
'
'lbltsf_gp
'
Me.lbltsf_gp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.lbltsf_gp.ForeColor = System.Drawing.Color.Black
Me.lbltsf_gp.Location = New System.Drawing.Point(235, 9)
Me.lbltsf_gp.Name = "lbltsf_gp"
Me.lbltsf_gp.Size = New System.Drawing.Size(60, 15)
Me.lbltsf_gp.TabIndex = 295
Me.lbltsf_gp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.lbltsf_gp.UseMnemonic = False
'
'Label51
'
Me.Label51.AutoSize = True
Me.Label51.ForeColor = System.Drawing.Color.Black
Me.Label51.Location = New System.Drawing.Point(152, 9)
Me.Label51.Name = "Label51"
Me.Label51.Size = New System.Drawing.Size(79, 13)
Me.Label51.TabIndex = 294
Me.Label51.Text = "Gross profit:"
Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'Pan_CapAllow
'
Me.Pan_CapAllow.Controls.Add(Me.Label11)
Me.Pan_CapAllow.Controls.Add(Me.Label6)
Me.Pan_CapAllow.Controls.Add(Me.Label1)
Me.Pan_CapAllow.Controls.Add(Me.DGV_Results)
Me.Pan_CapAllow.Location = New System.Drawing.Point(327, 66)
Me.Pan_CapAllow.Name = "Pan_CapAllow"
Me.Pan_CapAllow.Size = New System.Drawing.Size(646, 555)
Me.Pan_CapAllow.TabIndex = 303
Me.Pan_CapAllow.Visible = False
'
'Label11
'
Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label11.ForeColor = System.Drawing.Color.White
Me.Label11.Location = New System.Drawing.Point(335, 22)
Me.Label11.Name = "Label11"
Me.Label11.Size = New System.Drawing.Size(299, 15)
Me.Label11.TabIndex = 95
Me.Label11.Text = "Capital allowance"
Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label6
'
Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label6.ForeColor = System.Drawing.Color.White
Me.Label6.Location = New System.Drawing.Point(35, 22)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(299, 15)
Me.Label6.TabIndex = 94
Me.Label6.Text = "Capital additions"
Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label1
'
Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.Color.Black
Me.Label1.Location = New System.Drawing.Point(44, 4)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(595, 15)
Me.Label1.TabIndex = 93
Me.Label1.Text = "Capital allowances are only used when the operating profit before interest & tax " & _
    "is > 0"
Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.Label1.UseMnemonic = False
'
'lbltsf_overheadcost
'
Me.lbltsf_overheadcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.lbltsf_overheadcost.ForeColor = System.Drawing.Color.Black
Me.lbltsf_overheadcost.Location = New System.Drawing.Point(235, 28)
Me.lbltsf_overheadcost.Name = "lbltsf_overheadcost"
Me.lbltsf_overheadcost.Size = New System.Drawing.Size(60, 15)
Me.lbltsf_overheadcost.TabIndex = 305
Me.lbltsf_overheadcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.lbltsf_overheadcost.UseMnemonic = False
'
'Label4
'
Me.Label4.AutoSize = True
Me.Label4.ForeColor = System.Drawing.Color.Black
Me.Label4.Location = New System.Drawing.Point(123, 28)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(108, 13)
Me.Label4.TabIndex = 304
Me.Label4.Text = "(less) overheads:"
Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'lbltsf_opbit
'
Me.lbltsf_opbit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
Me.lbltsf_opbit.ForeColor = System.Drawing.Color.Black
Me.lbltsf_opbit.Location = New System.Drawing.Point(235, 47)
Me.lbltsf_opbit.Name = "lbltsf_opbit"
Me.lbltsf_opbit.Size = New System.Drawing.Size(60, 15)
Me.lbltsf_opbit.TabIndex = 307
Me.lbltsf_opbit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.lbltsf_opbit.UseMnemonic = False
'
'Label5
'
Me.Label5.AutoSize = True
Me.Label5.ForeColor = System.Drawing.Color.Black
Me.Label5.Location = New System.Drawing.Point(7, 47)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(224, 13)
Me.Label5.TabIndex = 306
Me.Label5.Text = "Operating profit before interest & tax:"
Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.Label5.UseMnemonic = False
'
'lbltsf_capalwused
'
Me.lbltsf_capalwused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.lbltsf_capalwused.ForeColor = System.Drawing.Color.Black
Me.lbltsf_capalwused.Location = New System.Drawing.Point(235, 66)
Me.lbltsf_capalwused.Name = "lbltsf_capalwused"
Me.lbltsf_capalwused.Size = New System.Drawing.Size(60, 15)
Me.lbltsf_capalwused.TabIndex = 309
Me.lbltsf_capalwused.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.lbltsf_capalwused.UseMnemonic = False
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.ForeColor = System.Drawing.Color.Black
Me.Label7.Location = New System.Drawing.Point(77, 66)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(154, 13)
Me.Label7.TabIndex = 308
Me.Label7.Text = "(less) Capital allowances:"
Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'lbltsf_opbitlesscapalw
'
Me.lbltsf_opbitlesscapalw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
Me.lbltsf_opbitlesscapalw.ForeColor = System.Drawing.Color.Black
Me.lbltsf_opbitlesscapalw.Location = New System.Drawing.Point(235, 85)
Me.lbltsf_opbitlesscapalw.Name = "lbltsf_opbitlesscapalw"
Me.lbltsf_opbitlesscapalw.Size = New System.Drawing.Size(60, 15)
Me.lbltsf_opbitlesscapalw.TabIndex = 313
Me.lbltsf_opbitlesscapalw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.lbltsf_opbitlesscapalw.UseMnemonic = False
'
'Label9
'
Me.Label9.AutoSize = True
Me.Label9.ForeColor = System.Drawing.Color.Black
Me.Label9.Location = New System.Drawing.Point(140, 85)
Me.Label9.Name = "Label9"
Me.Label9.Size = New System.Drawing.Size(91, 13)
Me.Label9.TabIndex = 312
Me.Label9.Text = "Taxable profit:"
Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'lbltsf_corptaxrate
'
Me.lbltsf_corptaxrate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.lbltsf_corptaxrate.ForeColor = System.Drawing.Color.Black
Me.lbltsf_corptaxrate.Location = New System.Drawing.Point(255, 104)
Me.lbltsf_corptaxrate.Name = "lbltsf_corptaxrate"
Me.lbltsf_corptaxrate.Size = New System.Drawing.Size(40, 15)
Me.lbltsf_corptaxrate.TabIndex = 315
Me.lbltsf_corptaxrate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.lbltsf_corptaxrate.UseMnemonic = False
'
'Label8
'
Me.Label8.AutoSize = True
Me.Label8.ForeColor = System.Drawing.Color.Black
Me.Label8.Location = New System.Drawing.Point(102, 104)
Me.Label8.Name = "Label8"
Me.Label8.Size = New System.Drawing.Size(129, 13)
Me.Label8.TabIndex = 314
Me.Label8.Text = "Corporation tax rate:"
Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.ForeColor = System.Drawing.Color.Black
Me.Label3.Location = New System.Drawing.Point(302, 104)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(19, 13)
Me.Label3.TabIndex = 316
Me.Label3.Text = "%"
Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'lbltsf_corptaxpaid
'
Me.lbltsf_corptaxpaid.BackColor = System.Drawing.Color.Yellow
Me.lbltsf_corptaxpaid.ForeColor = System.Drawing.Color.Black
Me.lbltsf_corptaxpaid.Location = New System.Drawing.Point(235, 123)
Me.lbltsf_corptaxpaid.Name = "lbltsf_corptaxpaid"
Me.lbltsf_corptaxpaid.Size = New System.Drawing.Size(60, 15)
Me.lbltsf_corptaxpaid.TabIndex = 318
Me.lbltsf_corptaxpaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
Me.lbltsf_corptaxpaid.UseMnemonic = False
'
'Label10
'
Me.Label10.AutoSize = True
Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label10.ForeColor = System.Drawing.Color.Black
Me.Label10.Location = New System.Drawing.Point(86, 123)
Me.Label10.Name = "Label10"
Me.Label10.Size = New System.Drawing.Size(145, 13)
Me.Label10.TabIndex = 317
Me.Label10.Text = "Corporation tax paid:"
Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'Btn_DD_Ca
'
Me.Btn_DD_Ca.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
Me.Btn_DD_Ca.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.Btn_DD_Ca.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Btn_DD_Ca.Location = New System.Drawing.Point(301, 66)
Me.Btn_DD_Ca.Name = "Btn_DD_Ca"
Me.Btn_DD_Ca.Size = New System.Drawing.Size(20, 16)
Me.Btn_DD_Ca.TabIndex = 319
Me.Btn_DD_Ca.Text = "?"
Me.Btn_DD_Ca.UseMnemonic = False
Me.Btn_DD_Ca.UseVisualStyleBackColor = False
'
'EiFrmTemDDCorp
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
Me.ClientSize = New System.Drawing.Size(982, 633)
Me.Controls.Add(Me.Btn_DD_Ca)
Me.Controls.Add(Me.lbltsf_corptaxpaid)
Me.Controls.Add(Me.Label10)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.lbltsf_corptaxrate)
Me.Controls.Add(Me.Label8)
Me.Controls.Add(Me.lbltsf_opbitlesscapalw)
Me.Controls.Add(Me.Label9)
Me.Controls.Add(Me.lbltsf_capalwused)
Me.Controls.Add(Me.Label7)
Me.Controls.Add(Me.lbltsf_opbit)
Me.Controls.Add(Me.Label5)
Me.Controls.Add(Me.lbltsf_overheadcost)
Me.Controls.Add(Me.Label4)
Me.Controls.Add(Me.lbltsf_gp)
Me.Controls.Add(Me.Label51)
Me.Controls.Add(Me.Pan_CapAllow)
Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ForeColor = System.Drawing.Color.Black
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(5, 5)
Me.Name = "EiFrmTemDDCorp"
Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
Me.Text = "Corporation Tax analysis for period XX"
CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
Me.Pan_CapAllow.ResumeLayout(False)
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Public WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents lbltsf_gp As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Pan_CapAllow As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_overheadcost As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_opbit As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_capalwused As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_opbitlesscapalw As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_corptaxrate As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_corptaxpaid As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tsf_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_canwostart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_canwoperadd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_canwoperred As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_canwoafterperchg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_capalwrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_opbit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_capalwused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_canwocarried As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Btn_DD_Ca As System.Windows.Forms.Button
End Class
