<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemKPIDCc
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemKPIDCc))
        Me.Label89 = New System.Windows.Forms.Label
        Me.DGV_Results = New System.Windows.Forms.DataGridView
        Me.PeriodColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YearQuarterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_jcel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_jcem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_jces = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_jcotl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_jcotm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_jcots = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LargeLateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MediumLateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SmallLateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_jcdetails = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_kpichange = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_kpiweighting = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Menu_Main = New System.Windows.Forms.MenuStrip
        Me.Mnu_Further_Information = New System.Windows.Forms.ToolStripMenuItem
        Me.Label10 = New System.Windows.Forms.Label
        Me.InfoPanel = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_usage = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_Main.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.SuspendLayout()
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
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PeriodColumn, Me.per_status, Me.YearQuarterColumn, Me.ad_jcel, Me.ad_jcem, Me.ad_jces, Me.ad_jcotl, Me.ad_jcotm, Me.ad_jcots, Me.LargeLateColumn, Me.MediumLateColumn, Me.SmallLateColumn, Me.ad_jcdetails, Me.ad_kpichange, Me.ad_kpiweighting})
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
        Me.DGV_Results.Location = New System.Drawing.Point(5, 72)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(979, 433)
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
        'ad_jcel
        '
        Me.ad_jcel.DataPropertyName = "ad_jcel"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jcel.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_jcel.HeaderText = "Large"
        Me.ad_jcel.Name = "ad_jcel"
        Me.ad_jcel.ReadOnly = True
        Me.ad_jcel.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jcel.Width = 52
        '
        'ad_jcem
        '
        Me.ad_jcem.DataPropertyName = "ad_jcem"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jcem.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_jcem.HeaderText = "Medium"
        Me.ad_jcem.Name = "ad_jcem"
        Me.ad_jcem.ReadOnly = True
        Me.ad_jcem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jcem.Width = 52
        '
        'ad_jces
        '
        Me.ad_jces.DataPropertyName = "ad_jces"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jces.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_jces.HeaderText = "Small"
        Me.ad_jces.Name = "ad_jces"
        Me.ad_jces.ReadOnly = True
        Me.ad_jces.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jces.Width = 52
        '
        'ad_jcotl
        '
        Me.ad_jcotl.DataPropertyName = "ad_jcotl"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jcotl.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_jcotl.HeaderText = "Large"
        Me.ad_jcotl.Name = "ad_jcotl"
        Me.ad_jcotl.ReadOnly = True
        Me.ad_jcotl.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jcotl.Width = 52
        '
        'ad_jcotm
        '
        Me.ad_jcotm.DataPropertyName = "ad_jcotm"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jcotm.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_jcotm.HeaderText = "Medium"
        Me.ad_jcotm.Name = "ad_jcotm"
        Me.ad_jcotm.ReadOnly = True
        Me.ad_jcotm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jcotm.Width = 52
        '
        'ad_jcots
        '
        Me.ad_jcots.DataPropertyName = "ad_jcots"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jcots.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_jcots.HeaderText = "Small"
        Me.ad_jcots.Name = "ad_jcots"
        Me.ad_jcots.ReadOnly = True
        Me.ad_jcots.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jcots.Width = 52
        '
        'LargeLateColumn
        '
        Me.LargeLateColumn.DataPropertyName = "ad_jcll"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LargeLateColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.LargeLateColumn.HeaderText = "Large"
        Me.LargeLateColumn.Name = "ad_jcll"
        Me.LargeLateColumn.ReadOnly = True
        Me.LargeLateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LargeLateColumn.Width = 52
        '
        'MediumLateColumn
        '
        Me.MediumLateColumn.DataPropertyName = "ad_jclm"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MediumLateColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.MediumLateColumn.HeaderText = "Medium"
        Me.MediumLateColumn.Name = "ad_jclm"
        Me.MediumLateColumn.ReadOnly = True
        Me.MediumLateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MediumLateColumn.Width = 52
        '
        'SmallLateColumn
        '
        Me.SmallLateColumn.DataPropertyName = "ad_jcls"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SmallLateColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.SmallLateColumn.HeaderText = "Small"
        Me.SmallLateColumn.Name = "ad_jcls"
        Me.SmallLateColumn.ReadOnly = True
        Me.SmallLateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SmallLateColumn.Width = 52
        '
        'ad_jcdetails
        '
        Me.ad_jcdetails.DataPropertyName = "ad_jcdetails"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ad_jcdetails.DefaultCellStyle = DataGridViewCellStyle15
        Me.ad_jcdetails.HeaderText = "Job details"
        Me.ad_jcdetails.Name = "ad_jcdetails"
        Me.ad_jcdetails.ReadOnly = True
        Me.ad_jcdetails.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jcdetails.Width = 197
        '
        'ad_kpichange
        '
        Me.ad_kpichange.DataPropertyName = "ad_kpichange"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_kpichange.DefaultCellStyle = DataGridViewCellStyle16
        Me.ad_kpichange.HeaderText = "KPI change due to jobs completed"
        Me.ad_kpichange.Name = "ad_kpichange"
        Me.ad_kpichange.ReadOnly = True
        Me.ad_kpichange.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_kpichange.Width = 70
        '
        'ad_kpiweighting
        '
        Me.ad_kpiweighting.DataPropertyName = "ad_kpiweighting"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_kpiweighting.DefaultCellStyle = DataGridViewCellStyle17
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
        Me.Label10.Location = New System.Drawing.Point(5, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(871, 20)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "Measures the number of jobs completed early, on time or late."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoPanel
        '
        Me.InfoPanel.Controls.Add(Me.Label4)
        Me.InfoPanel.Controls.Add(Me.Label5)
        Me.InfoPanel.Controls.Add(Me.lbl_usage)
        Me.InfoPanel.Controls.Add(Me.Label3)
        Me.InfoPanel.Controls.Add(Me.Label2)
        Me.InfoPanel.Controls.Add(Me.Label11)
        Me.InfoPanel.Controls.Add(Me.Label1)
        Me.InfoPanel.Location = New System.Drawing.Point(6, 513)
        Me.InfoPanel.Name = "InfoPanel"
        Me.InfoPanel.Size = New System.Drawing.Size(978, 157)
        Me.InfoPanel.TabIndex = 129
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
        Me.Label5.Size = New System.Drawing.Size(732, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "The position at the end of the history (period 4) is used as the starting point f" & _
            "or calculating the kpi values for period 5 onwards"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_usage
        '
        Me.lbl_usage.ForeColor = System.Drawing.Color.Black
        Me.lbl_usage.Location = New System.Drawing.Point(3, 85)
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
        Me.Label3.Location = New System.Drawing.Point(3, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "IMPROVING CONTRACT COMPLETION"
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
        Me.Label11.Size = New System.Drawing.Size(587, 13)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "The KPI points are earned for every job completed early or on time, and lost for " & _
            "completing jobs late"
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
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Green
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(186, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(155, 15)
        Me.Label16.TabIndex = 131
        Me.Label16.Text = "Jobs completed early"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Green
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(342, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 15)
        Me.Label6.TabIndex = 132
        Me.Label6.Text = "Jobs completed on time"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(498, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(156, 15)
        Me.Label7.TabIndex = 133
        Me.Label7.Text = "Jobs completed late"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContractCompletionKpiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(991, 673)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.InfoPanel)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.DGV_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "ContractCompletionKpiForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "How the Contract Completion KPI has been calculated"
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.InfoPanel.ResumeLayout(False)
        Me.InfoPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Further_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_usage As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PeriodColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearQuarterColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jcel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jcem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jces As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jcotl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jcotm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jcots As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LargeLateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MediumLateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SmallLateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jcdetails As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_kpichange As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_kpiweighting As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
