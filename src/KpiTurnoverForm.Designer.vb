<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemKPIDTur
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemKPIDTur))
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_usage = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.PeriodColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearQuarterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_largejp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MediumJobsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_smalljp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_totaljp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_turnoverinperiod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_cumulturnover = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_avgturnovereachperiod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_avgturnovereachyear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_benchmark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_multofbenchmark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_kpiweighting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Further_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.InfoPanel.SuspendLayout()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'InfoPanel
        '
        Me.InfoPanel.Controls.Add(Me.Label8)
        Me.InfoPanel.Controls.Add(Me.Label9)
        Me.InfoPanel.Controls.Add(Me.Label6)
        Me.InfoPanel.Controls.Add(Me.Label7)
        Me.InfoPanel.Controls.Add(Me.Label4)
        Me.InfoPanel.Controls.Add(Me.Label5)
        Me.InfoPanel.Controls.Add(Me.lbl_usage)
        Me.InfoPanel.Controls.Add(Me.Label3)
        Me.InfoPanel.Controls.Add(Me.Label2)
        Me.InfoPanel.Controls.Add(Me.Label11)
        Me.InfoPanel.Controls.Add(Me.Label1)
        Me.InfoPanel.Location = New System.Drawing.Point(5, 510)
        Me.InfoPanel.Name = "Pan_Ai"
        Me.InfoPanel.Size = New System.Drawing.Size(978, 157)
        Me.InfoPanel.TabIndex = 68
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(3, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 15)
        Me.Label8.TabIndex = 78
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(21, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(672, 13)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "The multiple of the benchmark is the average turnover each year as a multiple of " & _
            "the position at the end of period 4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 15)
        Me.Label6.TabIndex = 76
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(21, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(721, 13)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "The position at the end of the history (period 4) is used as the benchmark for ca" & _
            "lculating the kpi values for period 5 onwards"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 15)
        Me.Label4.TabIndex = 74
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(21, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(393, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Average turnover each year =  (average turnover each period x 4)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_usage
        '
        Me.lbl_usage.ForeColor = System.Drawing.Color.Black
        Me.lbl_usage.Location = New System.Drawing.Point(3, 115)
        Me.lbl_usage.Name = "lbl_usage"
        Me.lbl_usage.Size = New System.Drawing.Size(968, 36)
        Me.lbl_usage.TabIndex = 72
        Me.lbl_usage.Text = "How to use."
        Me.lbl_usage.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "IMPROVING TURNOVER"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 15)
        Me.Label2.TabIndex = 70
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(21, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(545, 13)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "Average turnover each period = (cumulative turnover to date / number of processed" & _
            " periods)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PeriodColumn, Me.per_status, Me.YearQuarterColumn, Me.ad_largejp, Me.MediumJobsColumn, Me.ad_smalljp, Me.ad_totaljp, Me.ad_turnoverinperiod, Me.ad_cumulturnover, Me.ad_avgturnovereachperiod, Me.ad_avgturnovereachyear, Me.ad_benchmark, Me.ad_multofbenchmark, Me.ad_kpiweighting})
        Me.DGV_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle15
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(5, 67)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(884, 433)
        Me.DGV_Results.TabIndex = 125
        '
        'PeriodColumn
        '
        Me.PeriodColumn.DataPropertyName = "tsf_per"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PeriodColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.PeriodColumn.HeaderText = "Per"
        Me.PeriodColumn.Name = "tsf_per"
        Me.PeriodColumn.ReadOnly = True
        Me.PeriodColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PeriodColumn.Width = 30
        '
        'per_status
        '
        Me.per_status.DataPropertyName = "per_status"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status.DefaultCellStyle = DataGridViewCellStyle17
        Me.per_status.HeaderText = "Status"
        Me.per_status.Name = "per_status"
        Me.per_status.ReadOnly = True
        Me.per_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status.Width = 80
        '
        'YearQuarterColumn
        '
        Me.YearQuarterColumn.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.YearQuarterColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.YearQuarterColumn.HeaderText = "Year/qtr"
        Me.YearQuarterColumn.Name = "per_yearqtr"
        Me.YearQuarterColumn.ReadOnly = True
        Me.YearQuarterColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.YearQuarterColumn.Width = 70
        '
        'ad_largejp
        '
        Me.ad_largejp.DataPropertyName = "ad_largejp"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_largejp.DefaultCellStyle = DataGridViewCellStyle19
        Me.ad_largejp.HeaderText = "Large"
        Me.ad_largejp.Name = "ad_largejp"
        Me.ad_largejp.ReadOnly = True
        Me.ad_largejp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_largejp.Width = 60
        '
        'MediumJobsColumn
        '
        Me.MediumJobsColumn.DataPropertyName = "ad_mediumjp"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MediumJobsColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.MediumJobsColumn.HeaderText = "Medium"
        Me.MediumJobsColumn.Name = "ad_mediumjp"
        Me.MediumJobsColumn.ReadOnly = True
        Me.MediumJobsColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MediumJobsColumn.Width = 60
        '
        'ad_smalljp
        '
        Me.ad_smalljp.DataPropertyName = "ad_smalljp"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_smalljp.DefaultCellStyle = DataGridViewCellStyle21
        Me.ad_smalljp.HeaderText = "Small"
        Me.ad_smalljp.Name = "ad_smalljp"
        Me.ad_smalljp.ReadOnly = True
        Me.ad_smalljp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_smalljp.Width = 60
        '
        'ad_totaljp
        '
        Me.ad_totaljp.DataPropertyName = "ad_totaljp"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_totaljp.DefaultCellStyle = DataGridViewCellStyle22
        Me.ad_totaljp.HeaderText = "Total"
        Me.ad_totaljp.Name = "ad_totaljp"
        Me.ad_totaljp.ReadOnly = True
        Me.ad_totaljp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_totaljp.Width = 60
        '
        'ad_turnoverinperiod
        '
        Me.ad_turnoverinperiod.DataPropertyName = "ad_turnoverinperiod"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_turnoverinperiod.DefaultCellStyle = DataGridViewCellStyle23
        Me.ad_turnoverinperiod.HeaderText = "Turnover in the period"
        Me.ad_turnoverinperiod.Name = "ad_turnoverinperiod"
        Me.ad_turnoverinperiod.ReadOnly = True
        Me.ad_turnoverinperiod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_turnoverinperiod.Width = 75
        '
        'ad_cumulturnover
        '
        Me.ad_cumulturnover.DataPropertyName = "ad_cumulturnover"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_cumulturnover.DefaultCellStyle = DataGridViewCellStyle2
        Me.ad_cumulturnover.HeaderText = "Cumulative turnover to date"
        Me.ad_cumulturnover.Name = "ad_cumulturnover"
        Me.ad_cumulturnover.ReadOnly = True
        Me.ad_cumulturnover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_cumulturnover.Width = 75
        '
        'ad_avgturnovereachperiod
        '
        Me.ad_avgturnovereachperiod.DataPropertyName = "ad_avgturnovereachperiod"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_avgturnovereachperiod.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_avgturnovereachperiod.HeaderText = "Average turnover each period"
        Me.ad_avgturnovereachperiod.Name = "ad_avgturnovereachperiod"
        Me.ad_avgturnovereachperiod.ReadOnly = True
        Me.ad_avgturnovereachperiod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_avgturnovereachperiod.Width = 75
        '
        'ad_avgturnovereachyear
        '
        Me.ad_avgturnovereachyear.DataPropertyName = "ad_avgturnovereachyear"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_avgturnovereachyear.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_avgturnovereachyear.HeaderText = "Average turnover each year"
        Me.ad_avgturnovereachyear.Name = "ad_avgturnovereachyear"
        Me.ad_avgturnovereachyear.ReadOnly = True
        Me.ad_avgturnovereachyear.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_avgturnovereachyear.Width = 75
        '
        'ad_benchmark
        '
        Me.ad_benchmark.DataPropertyName = "ad_benchmark"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_benchmark.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_benchmark.HeaderText = "Bench mark"
        Me.ad_benchmark.Name = "ad_benchmark"
        Me.ad_benchmark.ReadOnly = True
        Me.ad_benchmark.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_benchmark.Width = 45
        '
        'ad_multofbenchmark
        '
        Me.ad_multofbenchmark.DataPropertyName = "ad_multofbenchmark"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_multofbenchmark.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_multofbenchmark.HeaderText = "Multiple of the b/mark"
        Me.ad_multofbenchmark.Name = "ad_multofbenchmark"
        Me.ad_multofbenchmark.ReadOnly = True
        Me.ad_multofbenchmark.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_multofbenchmark.Width = 55
        '
        'ad_kpiweighting
        '
        Me.ad_kpiweighting.DataPropertyName = "ad_kpiweighting"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_kpiweighting.DefaultCellStyle = DataGridViewCellStyle7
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
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(186, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(240, 15)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "Jobs progressed"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(5, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(871, 20)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "Turnover is the measured value across all jobs progressed, and a measure of how m" & _
            "uch work the company has done."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KpiTurnoverForm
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
        Me.Controls.Add(Me.InfoPanel)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemKPIDTur"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "How the Turnover KPI has been calculated"
        Me.InfoPanel.ResumeLayout(False)
        Me.InfoPanel.PerformLayout()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents lbl_usage As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Further_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PeriodColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearQuarterColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_largejp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MediumJobsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_smalljp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_totaljp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_turnoverinperiod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_cumulturnover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_avgturnovereachperiod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_avgturnovereachyear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_benchmark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_multofbenchmark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_kpiweighting As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
