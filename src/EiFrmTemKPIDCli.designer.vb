<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemKPIDCli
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemKPIDCli))
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle163 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle160 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle159 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle162 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle158 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle164 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle161 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle167 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle168 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Pan_Ai = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_usage = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.tsf_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numepoor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numvpoor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numpoor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numsat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numfgood = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numgood = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numvgood = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numegood = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numexc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_numperf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_kpichange = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_kpiweighting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Further_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Pan_Ai.SuspendLayout()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pan_Ai
        '
        Me.Pan_Ai.Controls.Add(Me.Label6)
        Me.Pan_Ai.Controls.Add(Me.Label7)
        Me.Pan_Ai.Controls.Add(Me.Label4)
        Me.Pan_Ai.Controls.Add(Me.Label5)
        Me.Pan_Ai.Controls.Add(Me.lbl_usage)
        Me.Pan_Ai.Controls.Add(Me.Label3)
        Me.Pan_Ai.Controls.Add(Me.Label1)
        Me.Pan_Ai.Location = New System.Drawing.Point(5, 422)
        Me.Pan_Ai.Name = "Pan_Ai"
        Me.Pan_Ai.Size = New System.Drawing.Size(978, 241)
        Me.Pan_Ai.TabIndex = 68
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
        Me.Label7.Size = New System.Drawing.Size(732, 13)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "The position at the end of the history (period 4) is used as the starting point f" & _
            "or calculating the kpi values for period 5 onwards"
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
        Me.Label5.Size = New System.Drawing.Size(512, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "KPI points are earned with a client for every job identified through to completin" & _
            "g the job"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_usage
        '
        Me.lbl_usage.ForeColor = System.Drawing.Color.Black
        Me.lbl_usage.Location = New System.Drawing.Point(3, 84)
        Me.lbl_usage.Name = "lbl_usage"
        Me.lbl_usage.Size = New System.Drawing.Size(968, 145)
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
        Me.Label3.Text = "IMPROVING CLIENT SATISFACTION"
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
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle156.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle156.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle156.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle156.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle156.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle156
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsf_per, Me.per_status, Me.per_yearqtr, Me.ad_numepoor, Me.ad_numvpoor, Me.ad_numpoor, Me.ad_numsat, Me.ad_numfgood, Me.ad_numgood, Me.ad_numvgood, Me.ad_numegood, Me.ad_numexc, Me.ad_numperf, Me.ad_kpichange, Me.ad_kpiweighting})
        Me.DGV_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle163.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle163.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle163.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle163.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle163.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle163.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle163.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle163
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(5, 66)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(981, 352)
        Me.DGV_Results.TabIndex = 125
        '
        'tsf_per
        '
        Me.tsf_per.DataPropertyName = "tsf_per"
        DataGridViewCellStyle159.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tsf_per.DefaultCellStyle = DataGridViewCellStyle159
        Me.tsf_per.HeaderText = "Per"
        Me.tsf_per.Name = "tsf_per"
        Me.tsf_per.ReadOnly = True
        Me.tsf_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_per.Width = 30
        '
        'per_status
        '
        Me.per_status.DataPropertyName = "per_status"
        DataGridViewCellStyle160.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status.DefaultCellStyle = DataGridViewCellStyle160
        Me.per_status.HeaderText = "Status"
        Me.per_status.Name = "per_status"
        Me.per_status.ReadOnly = True
        Me.per_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status.Width = 80
        '
        'per_yearqtr
        '
        Me.per_yearqtr.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle162.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr.DefaultCellStyle = DataGridViewCellStyle162
        Me.per_yearqtr.HeaderText = "Year/qtr"
        Me.per_yearqtr.Name = "per_yearqtr"
        Me.per_yearqtr.ReadOnly = True
        Me.per_yearqtr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr.Width = 70
        '
        'ad_numepoor
        '
        Me.ad_numepoor.DataPropertyName = "ad_numepoor"
        DataGridViewCellStyle157.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numepoor.DefaultCellStyle = DataGridViewCellStyle157
        Me.ad_numepoor.HeaderText = "Extremely poor"
        Me.ad_numepoor.Name = "ad_numepoor"
        Me.ad_numepoor.ReadOnly = True
        Me.ad_numepoor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numepoor.Width = 67
        '
        'ad_numvpoor
        '
        Me.ad_numvpoor.DataPropertyName = "ad_numvpoor"
        DataGridViewCellStyle158.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numvpoor.DefaultCellStyle = DataGridViewCellStyle158
        Me.ad_numvpoor.HeaderText = "Very poor"
        Me.ad_numvpoor.Name = "ad_numvpoor"
        Me.ad_numvpoor.ReadOnly = True
        Me.ad_numvpoor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numvpoor.Width = 67
        '
        'ad_numpoor
        '
        Me.ad_numpoor.DataPropertyName = "ad_numpoor"
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numpoor.DefaultCellStyle = DataGridViewCellStyle152
        Me.ad_numpoor.HeaderText = "Poor"
        Me.ad_numpoor.Name = "ad_numpoor"
        Me.ad_numpoor.ReadOnly = True
        Me.ad_numpoor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numpoor.Width = 67
        '
        'ad_numsat
        '
        Me.ad_numsat.DataPropertyName = "ad_numsat"
        DataGridViewCellStyle153.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numsat.DefaultCellStyle = DataGridViewCellStyle153
        Me.ad_numsat.HeaderText = "Satis- factory"
        Me.ad_numsat.Name = "ad_numsat"
        Me.ad_numsat.ReadOnly = True
        Me.ad_numsat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numsat.Width = 67
        '
        'ad_numfgood
        '
        Me.ad_numfgood.DataPropertyName = "ad_numfgood"
        DataGridViewCellStyle154.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numfgood.DefaultCellStyle = DataGridViewCellStyle154
        Me.ad_numfgood.HeaderText = "Fairly good"
        Me.ad_numfgood.Name = "ad_numfgood"
        Me.ad_numfgood.ReadOnly = True
        Me.ad_numfgood.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numfgood.Width = 67
        '
        'ad_numgood
        '
        Me.ad_numgood.DataPropertyName = "ad_numgood"
        DataGridViewCellStyle155.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numgood.DefaultCellStyle = DataGridViewCellStyle155
        Me.ad_numgood.HeaderText = "Good"
        Me.ad_numgood.Name = "ad_numgood"
        Me.ad_numgood.ReadOnly = True
        Me.ad_numgood.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numgood.Width = 67
        '
        'ad_numvgood
        '
        Me.ad_numvgood.DataPropertyName = "ad_numvgood"
        DataGridViewCellStyle161.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numvgood.DefaultCellStyle = DataGridViewCellStyle161
        Me.ad_numvgood.HeaderText = "Very good"
        Me.ad_numvgood.Name = "ad_numvgood"
        Me.ad_numvgood.ReadOnly = True
        Me.ad_numvgood.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numvgood.Width = 67
        '
        'ad_numegood
        '
        Me.ad_numegood.DataPropertyName = "ad_numegood"
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numegood.DefaultCellStyle = DataGridViewCellStyle165
        Me.ad_numegood.HeaderText = "Extremely good"
        Me.ad_numegood.Name = "ad_numegood"
        Me.ad_numegood.ReadOnly = True
        Me.ad_numegood.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numegood.Width = 67
        '
        'ad_numexc
        '
        Me.ad_numexc.DataPropertyName = "ad_numexc"
        DataGridViewCellStyle164.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numexc.DefaultCellStyle = DataGridViewCellStyle164
        Me.ad_numexc.HeaderText = "Excellent"
        Me.ad_numexc.Name = "ad_numexc"
        Me.ad_numexc.ReadOnly = True
        Me.ad_numexc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numexc.Width = 67
        '
        'ad_numperf
        '
        Me.ad_numperf.DataPropertyName = "ad_numperf"
        DataGridViewCellStyle166.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_numperf.DefaultCellStyle = DataGridViewCellStyle166
        Me.ad_numperf.HeaderText = "Perfect"
        Me.ad_numperf.Name = "ad_numperf"
        Me.ad_numperf.ReadOnly = True
        Me.ad_numperf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_numperf.Width = 67
        '
        'ad_kpichange
        '
        Me.ad_kpichange.DataPropertyName = "ad_kpichange"
        DataGridViewCellStyle167.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_kpichange.DefaultCellStyle = DataGridViewCellStyle167
        Me.ad_kpichange.HeaderText = "KPI change in the period"
        Me.ad_kpichange.Name = "ad_kpichange"
        Me.ad_kpichange.ReadOnly = True
        Me.ad_kpichange.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_kpichange.Width = 70
        '
        'ad_kpiweighting
        '
        Me.ad_kpiweighting.DataPropertyName = "ad_kpiweighting"
        DataGridViewCellStyle168.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_kpiweighting.DefaultCellStyle = DataGridViewCellStyle168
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
        Me.Label10.Text = "A measure of the company's relationship with each client they have dealt with."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(186, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(670, 15)
        Me.Label16.TabIndex = 130
        Me.Label16.Text = "Types of relationship formed by end of the period"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EiFrmTemKPIDCli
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
        Me.Controls.Add(Me.Pan_Ai)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemKPIDCli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "How the Client Satisfaction KPI has been calculated"
        Me.Pan_Ai.ResumeLayout(False)
        Me.Pan_Ai.PerformLayout()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pan_Ai As System.Windows.Forms.Panel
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
    Friend WithEvents tsf_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_yearqtr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numepoor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numvpoor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numpoor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numsat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numfgood As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numgood As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numvgood As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numegood As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numexc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_numperf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_kpichange As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_kpiweighting As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
