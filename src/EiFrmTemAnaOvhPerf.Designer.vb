<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaOvhPerf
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaOvhPerf))
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Management_Consultants_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bindingsource_Oth = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_oth = New System.Windows.Forms.Label()
        Me.lbl_choice_mrk = New System.Windows.Forms.Label()
        Me.Pan_Mrk = New System.Windows.Forms.Panel()
        Me.lbl_sector_ai = New System.Windows.Forms.Label()
        Me.DGV_Mrk = New System.Windows.Forms.DataGridView()
        Me.Chart_Mrk = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LB_Mrk_Sec_Choice = New System.Windows.Forms.ListBox()
        Me.LB_Mrk_Cou = New System.Windows.Forms.ListBox()
        Me.LB_Mrk_Type = New System.Windows.Forms.ListBox()
        Me.Pan_Oth = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pan_Jp_Ki = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_ki_2 = New System.Windows.Forms.Label()
        Me.lbl_ki_2_bullet = New System.Windows.Forms.Label()
        Me.lbl_ki_1_bullet = New System.Windows.Forms.Label()
        Me.lbl_ki_1 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.DGV_Oth = New System.Windows.Forms.DataGridView()
        Me.ad_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status_shr_sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_turnover = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_benchmark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_hocompnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_hoagennumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_hototalnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_hocomment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_qhsecompnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_qhseagennumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_qhsetotalnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_qhsecomment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_meacompnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_meaagennumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_meatotalnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_meacomment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Menu_Main.SuspendLayout()
        CType(Me.Bindingsource_Oth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Mrk.SuspendLayout()
        CType(Me.DGV_Mrk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_Mrk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Oth.SuspendLayout()
        Me.Pan_Jp_Ki.SuspendLayout()
        CType(Me.DGV_Oth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Management_Consultants_Report})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Management_Consultants_Report
        '
        Me.Mnu_Management_Consultants_Report.Name = "Mnu_Management_Consultants_Report"
        Me.Mnu_Management_Consultants_Report.Size = New System.Drawing.Size(193, 20)
        Me.Mnu_Management_Consultants_Report.Text = "Management consultant report"
        '
        'Bindingsource_Oth
        '
        Me.Bindingsource_Oth.AllowNew = False
        Me.Bindingsource_Oth.Sort = ""
        '
        'lbl_choice_oth
        '
        Me.lbl_choice_oth.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_oth.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_oth.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_oth.Location = New System.Drawing.Point(311, 30)
        Me.lbl_choice_oth.Name = "lbl_choice_oth"
        Me.lbl_choice_oth.Size = New System.Drawing.Size(300, 18)
        Me.lbl_choice_oth.TabIndex = 2
        Me.lbl_choice_oth.Text = "HEAD OFFICE / QHSE / MEASUREMENT"
        Me.lbl_choice_oth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_oth.UseMnemonic = False
        '
        'lbl_choice_mrk
        '
        Me.lbl_choice_mrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_mrk.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_mrk.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_mrk.Location = New System.Drawing.Point(5, 30)
        Me.lbl_choice_mrk.Name = "lbl_choice_mrk"
        Me.lbl_choice_mrk.Size = New System.Drawing.Size(300, 18)
        Me.lbl_choice_mrk.TabIndex = 0
        Me.lbl_choice_mrk.Text = "MARKETING DEPARTMENT"
        Me.lbl_choice_mrk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_mrk.UseMnemonic = False
        '
        'Pan_Mrk
        '
        Me.Pan_Mrk.Controls.Add(Me.lbl_sector_ai)
        Me.Pan_Mrk.Controls.Add(Me.DGV_Mrk)
        Me.Pan_Mrk.Controls.Add(Me.Chart_Mrk)
        Me.Pan_Mrk.Controls.Add(Me.LB_Mrk_Sec_Choice)
        Me.Pan_Mrk.Controls.Add(Me.LB_Mrk_Cou)
        Me.Pan_Mrk.Controls.Add(Me.LB_Mrk_Type)
        Me.Pan_Mrk.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Mrk.Name = "Pan_Mrk"
        Me.Pan_Mrk.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Mrk.TabIndex = 147
        '
        'lbl_sector_ai
        '
        Me.lbl_sector_ai.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sector_ai.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_sector_ai.Location = New System.Drawing.Point(443, 3)
        Me.lbl_sector_ai.Name = "lbl_sector_ai"
        Me.lbl_sector_ai.Size = New System.Drawing.Size(538, 39)
        Me.lbl_sector_ai.TabIndex = 294
        Me.lbl_sector_ai.Text = "Additional information"
        Me.lbl_sector_ai.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DGV_Mrk
        '
        Me.DGV_Mrk.AllowUserToAddRows = False
        Me.DGV_Mrk.AllowUserToDeleteRows = False
        Me.DGV_Mrk.AllowUserToResizeColumns = False
        Me.DGV_Mrk.AllowUserToResizeRows = False
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Mrk.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_Mrk.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Mrk.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Mrk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_Mrk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Mrk.ColumnHeadersVisible = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Mrk.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGV_Mrk.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Mrk.Location = New System.Drawing.Point(5, 426)
        Me.DGV_Mrk.MultiSelect = False
        Me.DGV_Mrk.Name = "DGV_Mrk"
        Me.DGV_Mrk.ReadOnly = True
        Me.DGV_Mrk.RowHeadersVisible = False
        Me.DGV_Mrk.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Mrk.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DGV_Mrk.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Mrk.Size = New System.Drawing.Size(975, 186)
        Me.DGV_Mrk.TabIndex = 14
        '
        'Chart_Mrk
        '
        ChartArea1.Name = "Marketing"
        Me.Chart_Mrk.ChartAreas.Add(ChartArea1)
        Legend2.Name = "Legend1"
        Me.Chart_Mrk.Legends.Add(Legend2)
        Me.Chart_Mrk.Location = New System.Drawing.Point(5, 49)
        Me.Chart_Mrk.Name = "Chart_Mrk"
        Series2.ChartArea = "Marketing"
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.Chart_Mrk.Series.Add(Series2)
        Me.Chart_Mrk.Size = New System.Drawing.Size(975, 368)
        Me.Chart_Mrk.TabIndex = 12
        Me.Chart_Mrk.Text = "Chart1"
        '
        'LB_Mrk_Sec_Choice
        '
        Me.LB_Mrk_Sec_Choice.BackColor = System.Drawing.Color.White
        Me.LB_Mrk_Sec_Choice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Mrk_Sec_Choice.ForeColor = System.Drawing.Color.Black
        Me.LB_Mrk_Sec_Choice.FormattingEnabled = True
        Me.LB_Mrk_Sec_Choice.Items.AddRange(New Object() {"Value of work identified", "Number of jobs identified", "Marketing effort"})
        Me.LB_Mrk_Sec_Choice.Location = New System.Drawing.Point(283, 3)
        Me.LB_Mrk_Sec_Choice.Name = "LB_Mrk_Sec_Choice"
        Me.LB_Mrk_Sec_Choice.Size = New System.Drawing.Size(155, 39)
        Me.LB_Mrk_Sec_Choice.TabIndex = 10
        Me.LB_Mrk_Sec_Choice.Visible = False
        '
        'LB_Mrk_Cou
        '
        Me.LB_Mrk_Cou.BackColor = System.Drawing.Color.White
        Me.LB_Mrk_Cou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Mrk_Cou.ForeColor = System.Drawing.Color.Black
        Me.LB_Mrk_Cou.FormattingEnabled = True
        Me.LB_Mrk_Cou.Items.AddRange(New Object() {"All countries", "UK only", "Overseas only"})
        Me.LB_Mrk_Cou.Location = New System.Drawing.Point(144, 3)
        Me.LB_Mrk_Cou.Name = "LB_Mrk_Cou"
        Me.LB_Mrk_Cou.Size = New System.Drawing.Size(133, 39)
        Me.LB_Mrk_Cou.TabIndex = 8
        '
        'LB_Mrk_Type
        '
        Me.LB_Mrk_Type.BackColor = System.Drawing.Color.White
        Me.LB_Mrk_Type.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Mrk_Type.ForeColor = System.Drawing.Color.Black
        Me.LB_Mrk_Type.FormattingEnabled = True
        Me.LB_Mrk_Type.Items.AddRange(New Object() {"Overall", "By sector"})
        Me.LB_Mrk_Type.Location = New System.Drawing.Point(5, 3)
        Me.LB_Mrk_Type.Name = "LB_Mrk_Type"
        Me.LB_Mrk_Type.Size = New System.Drawing.Size(133, 26)
        Me.LB_Mrk_Type.TabIndex = 6
        '
        'Pan_Oth
        '
        Me.Pan_Oth.Controls.Add(Me.Label5)
        Me.Pan_Oth.Controls.Add(Me.Label6)
        Me.Pan_Oth.Controls.Add(Me.Label3)
        Me.Pan_Oth.Controls.Add(Me.Label4)
        Me.Pan_Oth.Controls.Add(Me.Pan_Jp_Ki)
        Me.Pan_Oth.Controls.Add(Me.Label43)
        Me.Pan_Oth.Controls.Add(Me.Label89)
        Me.Pan_Oth.Controls.Add(Me.DGV_Oth)
        Me.Pan_Oth.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Oth.Name = "Pan_Oth"
        Me.Pan_Oth.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Oth.TabIndex = 148
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(696, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(270, 15)
        Me.Label5.TabIndex = 139
        Me.Label5.Text = "Measurement"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(696, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 15)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Number of staff"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(425, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(270, 15)
        Me.Label3.TabIndex = 137
        Me.Label3.Text = "QHSE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(425, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 15)
        Me.Label4.TabIndex = 136
        Me.Label4.Text = "Number of staff"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Jp_Ki
        '
        Me.Pan_Jp_Ki.Controls.Add(Me.Label1)
        Me.Pan_Jp_Ki.Controls.Add(Me.Label2)
        Me.Pan_Jp_Ki.Controls.Add(Me.lbl_ki_2)
        Me.Pan_Jp_Ki.Controls.Add(Me.lbl_ki_2_bullet)
        Me.Pan_Jp_Ki.Controls.Add(Me.lbl_ki_1_bullet)
        Me.Pan_Jp_Ki.Controls.Add(Me.lbl_ki_1)
        Me.Pan_Jp_Ki.Location = New System.Drawing.Point(4, 557)
        Me.Pan_Jp_Ki.Name = "Pan_Jp_Ki"
        Me.Pan_Jp_Ki.Size = New System.Drawing.Size(975, 59)
        Me.Pan_Jp_Ki.TabIndex = 135
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(387, 13)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "No comment indicates that the staffing levels set were appropriate"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 15)
        Me.Label2.TabIndex = 74
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ki_2
        '
        Me.lbl_ki_2.AutoSize = True
        Me.lbl_ki_2.ForeColor = System.Drawing.Color.Black
        Me.lbl_ki_2.Location = New System.Drawing.Point(20, 18)
        Me.lbl_ki_2.Name = "lbl_ki_2"
        Me.lbl_ki_2.Size = New System.Drawing.Size(345, 13)
        Me.lbl_ki_2.TabIndex = 73
        Me.lbl_ki_2.Text = """Cmp"" is the company's own staff; ""Agen"" are agency staff"
        Me.lbl_ki_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_ki_2.UseMnemonic = False
        '
        'lbl_ki_2_bullet
        '
        Me.lbl_ki_2_bullet.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.lbl_ki_2_bullet.ForeColor = System.Drawing.Color.Black
        Me.lbl_ki_2_bullet.Location = New System.Drawing.Point(2, 18)
        Me.lbl_ki_2_bullet.Name = "lbl_ki_2_bullet"
        Me.lbl_ki_2_bullet.Size = New System.Drawing.Size(12, 15)
        Me.lbl_ki_2_bullet.TabIndex = 71
        Me.lbl_ki_2_bullet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ki_1_bullet
        '
        Me.lbl_ki_1_bullet.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.lbl_ki_1_bullet.ForeColor = System.Drawing.Color.Black
        Me.lbl_ki_1_bullet.Location = New System.Drawing.Point(2, 0)
        Me.lbl_ki_1_bullet.Name = "lbl_ki_1_bullet"
        Me.lbl_ki_1_bullet.Size = New System.Drawing.Size(12, 15)
        Me.lbl_ki_1_bullet.TabIndex = 70
        Me.lbl_ki_1_bullet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ki_1
        '
        Me.lbl_ki_1.AutoSize = True
        Me.lbl_ki_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ki_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_ki_1.Location = New System.Drawing.Point(20, 2)
        Me.lbl_ki_1.Name = "lbl_ki_1"
        Me.lbl_ki_1.Size = New System.Drawing.Size(661, 13)
        Me.lbl_ki_1.TabIndex = 69
        Me.lbl_ki_1.Text = "Period 4 should be used as the benchmark when determining the staffing level requ" & _
            "ired each period"
        Me.lbl_ki_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_ki_1.UseMnemonic = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(154, -1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(270, 15)
        Me.Label43.TabIndex = 134
        Me.Label43.Text = "Head Office"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(154, 15)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(120, 15)
        Me.Label89.TabIndex = 133
        Me.Label89.Text = "Number of staff"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Oth
        '
        Me.DGV_Oth.AllowUserToAddRows = False
        Me.DGV_Oth.AllowUserToDeleteRows = False
        Me.DGV_Oth.AllowUserToResizeColumns = False
        Me.DGV_Oth.AllowUserToResizeRows = False
        Me.DGV_Oth.AutoGenerateColumns = False
        Me.DGV_Oth.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Oth.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Oth.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Oth.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Oth.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ad_per, Me.per_status_shr_sum, Me.ad_turnover, Me.ad_benchmark, Me.ad_hocompnumstaff, Me.ad_hoagennumstaff, Me.ad_hototalnumstaff, Me.ad_hocomment, Me.ad_qhsecompnumstaff, Me.ad_qhseagennumstaff, Me.ad_qhsetotalnumstaff, Me.ad_qhsecomment, Me.ad_meacompnumstaff, Me.ad_meaagennumstaff, Me.ad_meatotalnumstaff, Me.ad_meacomment})
        Me.DGV_Oth.DataSource = Me.Bindingsource_Oth
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Oth.DefaultCellStyle = DataGridViewCellStyle24
        Me.DGV_Oth.Enabled = False
        Me.DGV_Oth.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Oth.Location = New System.Drawing.Point(4, 31)
        Me.DGV_Oth.MultiSelect = False
        Me.DGV_Oth.Name = "DGV_Oth"
        Me.DGV_Oth.ReadOnly = True
        Me.DGV_Oth.RowHeadersVisible = False
        Me.DGV_Oth.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Oth.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Oth.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Oth.Size = New System.Drawing.Size(977, 516)
        Me.DGV_Oth.TabIndex = 22
        '
        'ad_per
        '
        Me.ad_per.DataPropertyName = "ad_per"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_per.DefaultCellStyle = DataGridViewCellStyle2
        Me.ad_per.HeaderText = "Per"
        Me.ad_per.Name = "ad_per"
        Me.ad_per.ReadOnly = True
        Me.ad_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_per.Width = 30
        '
        'per_status_shr_sum
        '
        Me.per_status_shr_sum.DataPropertyName = "per_status"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status_shr_sum.DefaultCellStyle = DataGridViewCellStyle3
        Me.per_status_shr_sum.HeaderText = "Status"
        Me.per_status_shr_sum.Name = "per_status_shr_sum"
        Me.per_status_shr_sum.ReadOnly = True
        Me.per_status_shr_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status_shr_sum.Visible = False
        Me.per_status_shr_sum.Width = 80
        '
        'ad_turnover
        '
        Me.ad_turnover.DataPropertyName = "ad_turnover"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_turnover.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_turnover.HeaderText = "Turnover"
        Me.ad_turnover.Name = "ad_turnover"
        Me.ad_turnover.ReadOnly = True
        Me.ad_turnover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_turnover.Width = 75
        '
        'ad_benchmark
        '
        Me.ad_benchmark.DataPropertyName = "ad_benchmark"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_benchmark.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_benchmark.HeaderText = "Bench"
        Me.ad_benchmark.Name = "ad_benchmark"
        Me.ad_benchmark.ReadOnly = True
        Me.ad_benchmark.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_benchmark.Width = 45
        '
        'ad_hocompnumstaff
        '
        Me.ad_hocompnumstaff.DataPropertyName = "ad_hocompnumstaff"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_hocompnumstaff.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_hocompnumstaff.HeaderText = "Cmp"
        Me.ad_hocompnumstaff.Name = "ad_hocompnumstaff"
        Me.ad_hocompnumstaff.ReadOnly = True
        Me.ad_hocompnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_hocompnumstaff.Width = 40
        '
        'ad_hoagennumstaff
        '
        Me.ad_hoagennumstaff.DataPropertyName = "ad_hoagennumstaff"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_hoagennumstaff.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_hoagennumstaff.HeaderText = "Agen"
        Me.ad_hoagennumstaff.Name = "ad_hoagennumstaff"
        Me.ad_hoagennumstaff.ReadOnly = True
        Me.ad_hoagennumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_hoagennumstaff.Width = 40
        '
        'ad_hototalnumstaff
        '
        Me.ad_hototalnumstaff.DataPropertyName = "ad_hototalnumstaff"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_hototalnumstaff.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_hototalnumstaff.HeaderText = "Total"
        Me.ad_hototalnumstaff.Name = "ad_hototalnumstaff"
        Me.ad_hototalnumstaff.ReadOnly = True
        Me.ad_hototalnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_hototalnumstaff.Width = 40
        '
        'ad_hocomment
        '
        Me.ad_hocomment.DataPropertyName = "ad_hocomment"
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ad_hocomment.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_hocomment.HeaderText = "Comment"
        Me.ad_hocomment.Name = "ad_hocomment"
        Me.ad_hocomment.ReadOnly = True
        Me.ad_hocomment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_hocomment.Width = 150
        '
        'ad_qhsecompnumstaff
        '
        Me.ad_qhsecompnumstaff.DataPropertyName = "ad_qhsecompnumstaff"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_qhsecompnumstaff.DefaultCellStyle = DataGridViewCellStyle12
        Me.ad_qhsecompnumstaff.HeaderText = "Cmp"
        Me.ad_qhsecompnumstaff.Name = "ad_qhsecompnumstaff"
        Me.ad_qhsecompnumstaff.ReadOnly = True
        Me.ad_qhsecompnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_qhsecompnumstaff.Width = 40
        '
        'ad_qhseagennumstaff
        '
        Me.ad_qhseagennumstaff.DataPropertyName = "ad_qhseagennumstaff"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_qhseagennumstaff.DefaultCellStyle = DataGridViewCellStyle15
        Me.ad_qhseagennumstaff.HeaderText = "Agen"
        Me.ad_qhseagennumstaff.Name = "ad_qhseagennumstaff"
        Me.ad_qhseagennumstaff.ReadOnly = True
        Me.ad_qhseagennumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_qhseagennumstaff.Width = 40
        '
        'ad_qhsetotalnumstaff
        '
        Me.ad_qhsetotalnumstaff.DataPropertyName = "ad_qhsetotalnumstaff"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_qhsetotalnumstaff.DefaultCellStyle = DataGridViewCellStyle13
        Me.ad_qhsetotalnumstaff.HeaderText = "Total"
        Me.ad_qhsetotalnumstaff.Name = "ad_qhsetotalnumstaff"
        Me.ad_qhsetotalnumstaff.ReadOnly = True
        Me.ad_qhsetotalnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_qhsetotalnumstaff.Width = 40
        '
        'ad_qhsecomment
        '
        Me.ad_qhsecomment.DataPropertyName = "ad_qhsecomment"
        Me.ad_qhsecomment.HeaderText = "Comment"
        Me.ad_qhsecomment.Name = "ad_qhsecomment"
        Me.ad_qhsecomment.ReadOnly = True
        Me.ad_qhsecomment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_qhsecomment.Width = 150
        '
        'ad_meacompnumstaff
        '
        Me.ad_meacompnumstaff.DataPropertyName = "ad_meacompnumstaff"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_meacompnumstaff.DefaultCellStyle = DataGridViewCellStyle16
        Me.ad_meacompnumstaff.HeaderText = "Cmp"
        Me.ad_meacompnumstaff.Name = "ad_meacompnumstaff"
        Me.ad_meacompnumstaff.ReadOnly = True
        Me.ad_meacompnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_meacompnumstaff.Width = 40
        '
        'ad_meaagennumstaff
        '
        Me.ad_meaagennumstaff.DataPropertyName = "ad_meaagennumstaff"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_meaagennumstaff.DefaultCellStyle = DataGridViewCellStyle17
        Me.ad_meaagennumstaff.HeaderText = "Agen"
        Me.ad_meaagennumstaff.Name = "ad_meaagennumstaff"
        Me.ad_meaagennumstaff.ReadOnly = True
        Me.ad_meaagennumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_meaagennumstaff.Width = 40
        '
        'ad_meatotalnumstaff
        '
        Me.ad_meatotalnumstaff.DataPropertyName = "ad_meatotalnumstaff"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_meatotalnumstaff.DefaultCellStyle = DataGridViewCellStyle18
        Me.ad_meatotalnumstaff.HeaderText = "Total"
        Me.ad_meatotalnumstaff.Name = "ad_meatotalnumstaff"
        Me.ad_meatotalnumstaff.ReadOnly = True
        Me.ad_meatotalnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_meatotalnumstaff.Width = 40
        '
        'ad_meacomment
        '
        Me.ad_meacomment.DataPropertyName = "ad_meacomment"
        Me.ad_meacomment.HeaderText = "Comment"
        Me.ad_meacomment.Name = "ad_meacomment"
        Me.ad_meacomment.ReadOnly = True
        Me.ad_meacomment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_meacomment.Width = 150
        '
        'EiFrmTemAnaOvhPerf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_choice_oth)
        Me.Controls.Add(Me.lbl_choice_mrk)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Pan_Mrk)
        Me.Controls.Add(Me.Pan_Oth)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaOvhPerf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Overhead Performance"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Bindingsource_Oth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Mrk.ResumeLayout(False)
        CType(Me.DGV_Mrk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_Mrk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Oth.ResumeLayout(False)
        Me.Pan_Jp_Ki.ResumeLayout(False)
        Me.Pan_Jp_Ki.PerformLayout()
        CType(Me.DGV_Oth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Management_Consultants_Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Oth As System.Windows.Forms.BindingSource
    Friend WithEvents lbl_choice_oth As System.Windows.Forms.Label
    Friend WithEvents lbl_choice_mrk As System.Windows.Forms.Label
    Friend WithEvents Pan_Mrk As System.Windows.Forms.Panel
    Friend WithEvents Pan_Oth As System.Windows.Forms.Panel
    Friend WithEvents DGV_Mrk As System.Windows.Forms.DataGridView
    Friend WithEvents Chart_Mrk As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LB_Mrk_Sec_Choice As System.Windows.Forms.ListBox
    Friend WithEvents LB_Mrk_Cou As System.Windows.Forms.ListBox
    Friend WithEvents LB_Mrk_Type As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Pan_Jp_Ki As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ki_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ki_2_bullet As System.Windows.Forms.Label
    Friend WithEvents lbl_ki_1_bullet As System.Windows.Forms.Label
    Friend WithEvents lbl_ki_1 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents DGV_Oth As System.Windows.Forms.DataGridView
    Friend WithEvents ad_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status_shr_sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_turnover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_benchmark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_hocompnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_hoagennumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_hototalnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_hocomment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_qhsecompnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_qhseagennumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_qhsetotalnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_qhsecomment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_meacompnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_meaagennumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_meatotalnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_meacomment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_sector_ai As System.Windows.Forms.Label
End Class
