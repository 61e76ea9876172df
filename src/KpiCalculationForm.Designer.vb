<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemKPIDSp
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemKPIDSp))
        Me.NotesPanel = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_usage = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.PeriodColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearQuarterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_spstartofperiod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetodiv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyValueChangeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForwardMarginChangeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetogr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_chgduetowe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_overallchg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_spendofperiod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_benchmark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_multofbenchmark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_kpiweighting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Further_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NotesPanel.SuspendLayout()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotesPanel
        '
        Me.NotesPanel.Controls.Add(Me.Label6)
        Me.NotesPanel.Controls.Add(Me.Label7)
        Me.NotesPanel.Controls.Add(Me.Label4)
        Me.NotesPanel.Controls.Add(Me.Label5)
        Me.NotesPanel.Controls.Add(Me.lbl_usage)
        Me.NotesPanel.Controls.Add(Me.Label3)
        Me.NotesPanel.Controls.Add(Me.Label1)
        Me.NotesPanel.Location = New System.Drawing.Point(5, 470)
        Me.NotesPanel.Name = "NotesPanel"
        Me.NotesPanel.Size = New System.Drawing.Size(978, 193)
        Me.NotesPanel.TabIndex = 68
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 15)
        Me.Label6.TabIndex = 76
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(21, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(714, 13)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "The multiple of the benchmark is the share price at the end of the period as a mu" & _
            "ltiple of the position at the end of period 4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 15)
        Me.Label4.TabIndex = 74
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(21, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(721, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "The position at the end of the history (period 4) is used as the benchmark for ca" & _
            "lculating the kpi values for period 5 onwards"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_usage
        '
        Me.lbl_usage.ForeColor = System.Drawing.Color.Black
        Me.lbl_usage.Location = New System.Drawing.Point(3, 84)
        Me.lbl_usage.Name = "lbl_usage"
        Me.lbl_usage.Size = New System.Drawing.Size(968, 97)
        Me.lbl_usage.TabIndex = 72
        Me.lbl_usage.Text = "How to use."
        Me.lbl_usage.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(438, 18)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "FACTORS AFFECTING THE SHARE PRICE OF THE COMPANY"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 15)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "TERMINOLOGY"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(196, 4)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(240, 15)
        Me.Label89.TabIndex = 126
        Me.Label89.Text = "Jobs progressed"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PeriodColumn, Me.per_status, Me.YearQuarterColumn, Me.ad_spstartofperiod, Me.ad_chgduetodiv, Me.CompanyValueChangeColumn, Me.ForwardMarginChangeColumn, Me.ad_chgduetogr, Me.ad_chgduetowe, Me.ad_overallchg, Me.ad_spendofperiod, Me.ad_benchmark, Me.ad_multofbenchmark, Me.ad_kpiweighting})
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
        Me.DGV_Results.Location = New System.Drawing.Point(5, 66)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(912, 398)
        Me.DGV_Results.TabIndex = 125
        '
        'PeriodColumn
        '
        Me.PeriodColumn.DataPropertyName = "tsf_per"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PeriodColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PeriodColumn.HeaderText = "Per"
        Me.PeriodColumn.Name = "tsf_per"
        Me.PeriodColumn.ReadOnly = True
        Me.PeriodColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PeriodColumn.Width = 30
        '
        'per_status
        '
        Me.per_status.DataPropertyName = "per_status"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status.DefaultCellStyle = DataGridViewCellStyle4
        Me.per_status.HeaderText = "Status"
        Me.per_status.Name = "per_status"
        Me.per_status.ReadOnly = True
        Me.per_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status.Width = 80
        '
        'YearQuarterColumn
        '
        Me.YearQuarterColumn.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.YearQuarterColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.YearQuarterColumn.HeaderText = "Year/qtr"
        Me.YearQuarterColumn.Name = "per_yearqtr"
        Me.YearQuarterColumn.ReadOnly = True
        Me.YearQuarterColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.YearQuarterColumn.Width = 70
        '
        'ad_spstartofperiod
        '
        Me.ad_spstartofperiod.DataPropertyName = "ad_spstartofperiod"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_spstartofperiod.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_spstartofperiod.HeaderText = "Share price at the start of the period"
        Me.ad_spstartofperiod.Name = "ad_spstartofperiod"
        Me.ad_spstartofperiod.ReadOnly = True
        Me.ad_spstartofperiod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_spstartofperiod.Width = 75
        '
        'ad_chgduetodiv
        '
        Me.ad_chgduetodiv.DataPropertyName = "ad_chgduetodiv"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetodiv.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_chgduetodiv.HeaderText = "Dividend paid to s/holders"
        Me.ad_chgduetodiv.Name = "ad_chgduetodiv"
        Me.ad_chgduetodiv.ReadOnly = True
        Me.ad_chgduetodiv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetodiv.Width = 70
        '
        'CompanyValueChangeColumn
        '
        Me.CompanyValueChangeColumn.DataPropertyName = "ad_chgduetocv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CompanyValueChangeColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CompanyValueChangeColumn.HeaderText = "Company value changes"
        Me.CompanyValueChangeColumn.Name = "ad_chgduetocv"
        Me.CompanyValueChangeColumn.ReadOnly = True
        Me.CompanyValueChangeColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CompanyValueChangeColumn.Width = 70
        '
        'ForwardMarginChangeColumn
        '
        Me.ForwardMarginChangeColumn.DataPropertyName = "ad_chgduetofm"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ForwardMarginChangeColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.ForwardMarginChangeColumn.HeaderText = "Forward margin changes"
        Me.ForwardMarginChangeColumn.Name = "ad_chgduetofm"
        Me.ForwardMarginChangeColumn.ReadOnly = True
        Me.ForwardMarginChangeColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ForwardMarginChangeColumn.Width = 70
        '
        'ad_chgduetogr
        '
        Me.ad_chgduetogr.DataPropertyName = "ad_chgduetogr"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetogr.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_chgduetogr.HeaderText = "Gearing ratio changes"
        Me.ad_chgduetogr.Name = "ad_chgduetogr"
        Me.ad_chgduetogr.ReadOnly = True
        Me.ad_chgduetogr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetogr.Width = 70
        '
        'ad_chgduetowe
        '
        Me.ad_chgduetowe.DataPropertyName = "ad_chgduetowe"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_chgduetowe.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_chgduetowe.HeaderText = "World events"
        Me.ad_chgduetowe.Name = "ad_chgduetowe"
        Me.ad_chgduetowe.ReadOnly = True
        Me.ad_chgduetowe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_chgduetowe.Width = 70
        '
        'ad_overallchg
        '
        Me.ad_overallchg.DataPropertyName = "ad_overallchg"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_overallchg.DefaultCellStyle = DataGridViewCellStyle12
        Me.ad_overallchg.HeaderText = "Overall change"
        Me.ad_overallchg.Name = "ad_overallchg"
        Me.ad_overallchg.ReadOnly = True
        Me.ad_overallchg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_overallchg.Width = 70
        '
        'ad_spendofperiod
        '
        Me.ad_spendofperiod.DataPropertyName = "ad_spendofperiod"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_spendofperiod.DefaultCellStyle = DataGridViewCellStyle13
        Me.ad_spendofperiod.HeaderText = "Share price at the end of the period"
        Me.ad_spendofperiod.Name = "ad_spendofperiod"
        Me.ad_spendofperiod.ReadOnly = True
        Me.ad_spendofperiod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_spendofperiod.Width = 75
        '
        'ad_benchmark
        '
        Me.ad_benchmark.DataPropertyName = "ad_benchmark"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_benchmark.DefaultCellStyle = DataGridViewCellStyle14
        Me.ad_benchmark.HeaderText = "Bench mark"
        Me.ad_benchmark.Name = "ad_benchmark"
        Me.ad_benchmark.ReadOnly = True
        Me.ad_benchmark.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_benchmark.Width = 45
        '
        'ad_multofbenchmark
        '
        Me.ad_multofbenchmark.DataPropertyName = "ad_multofbenchmark"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_multofbenchmark.DefaultCellStyle = DataGridViewCellStyle15
        Me.ad_multofbenchmark.HeaderText = "Multiple of the b/mark"
        Me.ad_multofbenchmark.Name = "ad_multofbenchmark"
        Me.ad_multofbenchmark.ReadOnly = True
        Me.ad_multofbenchmark.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_multofbenchmark.Width = 55
        '
        'ad_kpiweighting
        '
        Me.ad_kpiweighting.DataPropertyName = "ad_kpiweighting"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_kpiweighting.DefaultCellStyle = DataGridViewCellStyle16
        Me.ad_kpiweighting.HeaderText = "KPI"
        Me.ad_kpiweighting.Name = "ad_kpiweighting"
        Me.ad_kpiweighting.ReadOnly = True
        Me.ad_kpiweighting.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_kpiweighting.Width = 45
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Further_Information})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(991, 24)
        Me.Menu_Main.TabIndex = 127
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Further_Information
        '
        Me.Mnu_Further_Information.Name = "Mnu_Further_Information"
        Me.Mnu_Further_Information.Size = New System.Drawing.Size(129, 20)
        Me.Mnu_Further_Information.Text = "Further information"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(5, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(871, 20)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "A measure of the strength of the company’s share price."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(261, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(420, 15)
        Me.Label16.TabIndex = 130
        Me.Label16.Text = "Change in share price due to influencing factors"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KpiCalculationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(991, 673)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.DGV_Results)
        Me.Controls.Add(Me.NotesPanel)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "KpiCalculationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "How the Share Price KPI has been calculated"
        Me.NotesPanel.ResumeLayout(False)
        Me.NotesPanel.PerformLayout()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NotesPanel As System.Windows.Forms.Panel
    Friend WithEvents lbl_usage As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Further_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PeriodColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearQuarterColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_spstartofperiod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_chgduetodiv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyValueChangeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForwardMarginChangeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_chgduetogr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_chgduetowe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_overallchg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_spendofperiod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_benchmark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_multofbenchmark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_kpiweighting As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
