<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDecJobpPrj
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
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDecJobpPrj))
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Change_Period = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information_Ip = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information_Ph = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pan_Decisions = New System.Windows.Forms.Panel()
        Me.LB_Options_Job = New System.Windows.Forms.ListBox()
        Me.LB_Options_Tdo = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DGV_Results_Tdo = New System.Windows.Forms.DataGridView()
        Me.tdo_reqprdnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_country = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_curpertext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_curprdname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_curprdcountry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_reqprdname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_reqprdcountry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_new = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_prjmanbonus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_curprdnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdo_newthisperiod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Tdo = New System.Windows.Forms.BindingSource(Me.components)
        Me.Btn_Recruit_From_Agency_To_Pool = New System.Windows.Forms.Button()
        Me.LB_Options_Tdip_A = New System.Windows.Forms.ListBox()
        Me.DGV_Results_Tdip_A = New System.Windows.Forms.DataGridView()
        Me.tdip_newthisperiod = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tdip_prdname_a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdip_prdcountry_a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdip_new_a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_num_a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_Tdip_A = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Dgv_Results_Tdip_B = New System.Windows.Forms.DataGridView()
        Me.tdip_prdname_b = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdip_prdcountry_b = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_num_b = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Tdip_B = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Menu_Main.SuspendLayout()
        Me.Pan_Decisions.SuspendLayout()
        CType(Me.DGV_Results_Tdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Results_Tdip_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tdip_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results_Tdip_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdip_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Change_Period, Me.Mnu_Key_Information, Me.Mnu_Help})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(872, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Change_Period
        '
        Me.Mnu_Change_Period.Name = "Mnu_Change_Period"
        Me.Mnu_Change_Period.Size = New System.Drawing.Size(103, 20)
        Me.Mnu_Change_Period.Text = "Change period"
        '
        'Mnu_Key_Information
        '
        Me.Mnu_Key_Information.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Key_Information_Ip, Me.Mnu_Key_Information_Ph})
        Me.Mnu_Key_Information.Name = "Mnu_Key_Information"
        Me.Mnu_Key_Information.Size = New System.Drawing.Size(110, 20)
        Me.Mnu_Key_Information.Text = "Key information"
        '
        'Mnu_Key_Information_Ip
        '
        Me.Mnu_Key_Information_Ip.Name = "Mnu_Key_Information_Ip"
        Me.Mnu_Key_Information_Ip.Size = New System.Drawing.Size(212, 22)
        Me.Mnu_Key_Information_Ip.Text = "Industry parameters"
        '
        'Mnu_Key_Information_Ph
        '
        Me.Mnu_Key_Information_Ph.Name = "Mnu_Key_Information_Ph"
        Me.Mnu_Key_Information_Ph.Size = New System.Drawing.Size(212, 22)
        Me.Mnu_Key_Information_Ph.Text = "Project manager history"
        '
        'Mnu_Help
        '
        Me.Mnu_Help.Name = "Mnu_Help"
        Me.Mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Mnu_Help.Text = "Help"
        '
        'Pan_Decisions
        '
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Job)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Tdo)
        Me.Pan_Decisions.Controls.Add(Me.Label4)
        Me.Pan_Decisions.Controls.Add(Me.Label5)
        Me.Pan_Decisions.Controls.Add(Me.DGV_Results_Tdo)
        Me.Pan_Decisions.Controls.Add(Me.Btn_Recruit_From_Agency_To_Pool)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Tdip_A)
        Me.Pan_Decisions.Controls.Add(Me.DGV_Results_Tdip_A)
        Me.Pan_Decisions.Controls.Add(Me.Label2)
        Me.Pan_Decisions.Controls.Add(Me.Label3)
        Me.Pan_Decisions.Controls.Add(Me.Dgv_Results_Tdip_B)
        Me.Pan_Decisions.Controls.Add(Me.Label1)
        Me.Pan_Decisions.Controls.Add(Me.Label10)
        Me.Pan_Decisions.Location = New System.Drawing.Point(5, 30)
        Me.Pan_Decisions.Name = "Pan_Decisions"
        Me.Pan_Decisions.Size = New System.Drawing.Size(860, 631)
        Me.Pan_Decisions.TabIndex = 84
        '
        'LB_Options_Job
        '
        Me.LB_Options_Job.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Job.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Job.FormattingEnabled = True
        Me.LB_Options_Job.Location = New System.Drawing.Point(12, 544)
        Me.LB_Options_Job.Name = "LB_Options_Job"
        Me.LB_Options_Job.Size = New System.Drawing.Size(231, 17)
        Me.LB_Options_Job.TabIndex = 96
        '
        'LB_Options_Tdo
        '
        Me.LB_Options_Tdo.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Tdo.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Tdo.FormattingEnabled = True
        Me.LB_Options_Tdo.Location = New System.Drawing.Point(484, 544)
        Me.LB_Options_Tdo.Name = "LB_Options_Tdo"
        Me.LB_Options_Tdo.Size = New System.Drawing.Size(269, 69)
        Me.LB_Options_Tdo.TabIndex = 89
        Me.LB_Options_Tdo.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(477, 257)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(269, 15)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "This period"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(315, 257)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(161, 15)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "Last period"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Results_Tdo
        '
        Me.DGV_Results_Tdo.AllowUserToAddRows = False
        Me.DGV_Results_Tdo.AllowUserToDeleteRows = False
        Me.DGV_Results_Tdo.AllowUserToResizeColumns = False
        Me.DGV_Results_Tdo.AllowUserToResizeRows = False
        Me.DGV_Results_Tdo.AutoGenerateColumns = False
        Me.DGV_Results_Tdo.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Tdo.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Tdo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DGV_Results_Tdo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Tdo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdo_reqprdnum, Me.joo_jobnum, Me.tdo_country, Me.tdo_sectdesc, Me.tdo_curpertext, Me.tdo_curprdname, Me.tdo_curprdcountry, Me.tdo_reqprdname, Me.tdo_reqprdcountry, Me.tdo_new, Me.tdo_prjmanbonus, Me.tdo_curprdnum, Me.tdo_newthisperiod})
        Me.DGV_Results_Tdo.DataSource = Me.BindingSource_Tdo
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Tdo.DefaultCellStyle = DataGridViewCellStyle80
        Me.DGV_Results_Tdo.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Tdo.Location = New System.Drawing.Point(5, 272)
        Me.DGV_Results_Tdo.MultiSelect = False
        Me.DGV_Results_Tdo.Name = "DGV_Results_Tdo"
        Me.DGV_Results_Tdo.RowHeadersVisible = False
        Me.DGV_Results_Tdo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Tdo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results_Tdo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Tdo.Size = New System.Drawing.Size(741, 266)
        Me.DGV_Results_Tdo.TabIndex = 88
        '
        'tdo_reqprdnum
        '
        Me.tdo_reqprdnum.DataPropertyName = "tdo_reqprdnum"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdo_reqprdnum.DefaultCellStyle = DataGridViewCellStyle24
        Me.tdo_reqprdnum.HeaderText = "No."
        Me.tdo_reqprdnum.Name = "tdo_reqprdnum"
        Me.tdo_reqprdnum.ReadOnly = True
        Me.tdo_reqprdnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_reqprdnum.Visible = False
        Me.tdo_reqprdnum.Width = 40
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle26
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum.Width = 30
        '
        'tdo_country
        '
        Me.tdo_country.DataPropertyName = "tdo_country"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdo_country.DefaultCellStyle = DataGridViewCellStyle27
        Me.tdo_country.HeaderText = "Country"
        Me.tdo_country.Name = "tdo_country"
        Me.tdo_country.ReadOnly = True
        Me.tdo_country.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_country.Width = 60
        '
        'tdo_sectdesc
        '
        Me.tdo_sectdesc.DataPropertyName = "tdo_sectdesc"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdo_sectdesc.DefaultCellStyle = DataGridViewCellStyle28
        Me.tdo_sectdesc.HeaderText = "Sector"
        Me.tdo_sectdesc.Name = "tdo_sectdesc"
        Me.tdo_sectdesc.ReadOnly = True
        Me.tdo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_sectdesc.Width = 140
        '
        'tdo_curpertext
        '
        Me.tdo_curpertext.DataPropertyName = "tdo_curpertext"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdo_curpertext.DefaultCellStyle = DataGridViewCellStyle29
        Me.tdo_curpertext.HeaderText = "Status"
        Me.tdo_curpertext.Name = "tdo_curpertext"
        Me.tdo_curpertext.ReadOnly = True
        Me.tdo_curpertext.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_curpertext.Width = 80
        '
        'tdo_curprdname
        '
        Me.tdo_curprdname.DataPropertyName = "tdo_curprdname"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdo_curprdname.DefaultCellStyle = DataGridViewCellStyle30
        Me.tdo_curprdname.HeaderText = "Name"
        Me.tdo_curprdname.Name = "tdo_curprdname"
        Me.tdo_curprdname.ReadOnly = True
        Me.tdo_curprdname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_curprdname.Width = 120
        '
        'tdo_curprdcountry
        '
        Me.tdo_curprdcountry.DataPropertyName = "tdo_curprdcountry"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdo_curprdcountry.DefaultCellStyle = DataGridViewCellStyle31
        Me.tdo_curprdcountry.HeaderText = "Base"
        Me.tdo_curprdcountry.Name = "tdo_curprdcountry"
        Me.tdo_curprdcountry.ReadOnly = True
        Me.tdo_curprdcountry.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_curprdcountry.Width = 40
        '
        'tdo_reqprdname
        '
        Me.tdo_reqprdname.DataPropertyName = "tdo_reqprdname"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.Black
        Me.tdo_reqprdname.DefaultCellStyle = DataGridViewCellStyle65
        Me.tdo_reqprdname.HeaderText = "Name"
        Me.tdo_reqprdname.Name = "tdo_reqprdname"
        Me.tdo_reqprdname.ReadOnly = True
        Me.tdo_reqprdname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_reqprdname.Width = 120
        '
        'tdo_reqprdcountry
        '
        Me.tdo_reqprdcountry.DataPropertyName = "tdo_reqprdcountry"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        Me.tdo_reqprdcountry.DefaultCellStyle = DataGridViewCellStyle33
        Me.tdo_reqprdcountry.HeaderText = "Base"
        Me.tdo_reqprdcountry.Name = "tdo_reqprdcountry"
        Me.tdo_reqprdcountry.ReadOnly = True
        Me.tdo_reqprdcountry.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_reqprdcountry.Width = 40
        '
        'tdo_new
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        Me.tdo_new.DefaultCellStyle = DataGridViewCellStyle34
        Me.tdo_new.HeaderText = "New"
        Me.tdo_new.Name = "tdo_new"
        Me.tdo_new.ReadOnly = True
        Me.tdo_new.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_new.Width = 40
        '
        'tdo_prjmanbonus
        '
        Me.tdo_prjmanbonus.DataPropertyName = "tdo_prjmanbonus"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        Me.tdo_prjmanbonus.DefaultCellStyle = DataGridViewCellStyle35
        Me.tdo_prjmanbonus.HeaderText = "% bonus"
        Me.tdo_prjmanbonus.Name = "tdo_prjmanbonus"
        Me.tdo_prjmanbonus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_prjmanbonus.Width = 70
        '
        'tdo_curprdnum
        '
        Me.tdo_curprdnum.DataPropertyName = "tdo_curprdnum"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdo_curprdnum.DefaultCellStyle = DataGridViewCellStyle36
        Me.tdo_curprdnum.HeaderText = "No."
        Me.tdo_curprdnum.Name = "tdo_curprdnum"
        Me.tdo_curprdnum.ReadOnly = True
        Me.tdo_curprdnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_curprdnum.Visible = False
        Me.tdo_curprdnum.Width = 40
        '
        'tdo_newthisperiod
        '
        Me.tdo_newthisperiod.DataPropertyName = "tdo_newthisperiod"
        Me.tdo_newthisperiod.HeaderText = "New"
        Me.tdo_newthisperiod.Name = "tdo_newthisperiod"
        Me.tdo_newthisperiod.ReadOnly = True
        Me.tdo_newthisperiod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_newthisperiod.Visible = False
        Me.tdo_newthisperiod.Width = 40
        '
        'BindingSource_Tdo
        '
        Me.BindingSource_Tdo.AllowNew = False
        Me.BindingSource_Tdo.Sort = ""
        '
        'Btn_Recruit_From_Agency_To_Pool
        '
        Me.Btn_Recruit_From_Agency_To_Pool.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Recruit_From_Agency_To_Pool.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Recruit_From_Agency_To_Pool.Location = New System.Drawing.Point(707, 47)
        Me.Btn_Recruit_From_Agency_To_Pool.Name = "Btn_Recruit_From_Agency_To_Pool"
        Me.Btn_Recruit_From_Agency_To_Pool.Size = New System.Drawing.Size(148, 22)
        Me.Btn_Recruit_From_Agency_To_Pool.TabIndex = 87
        Me.Btn_Recruit_From_Agency_To_Pool.Text = "Recruit From Agency"
        Me.Btn_Recruit_From_Agency_To_Pool.UseVisualStyleBackColor = False
        '
        'LB_Options_Tdip_A
        '
        Me.LB_Options_Tdip_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Tdip_A.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Tdip_A.FormattingEnabled = True
        Me.LB_Options_Tdip_A.Location = New System.Drawing.Point(482, 173)
        Me.LB_Options_Tdip_A.Name = "LB_Options_Tdip_A"
        Me.LB_Options_Tdip_A.Size = New System.Drawing.Size(204, 43)
        Me.LB_Options_Tdip_A.TabIndex = 86
        Me.LB_Options_Tdip_A.Visible = False
        '
        'DGV_Results_Tdip_A
        '
        Me.DGV_Results_Tdip_A.AllowUserToAddRows = False
        Me.DGV_Results_Tdip_A.AllowUserToDeleteRows = False
        Me.DGV_Results_Tdip_A.AllowUserToResizeColumns = False
        Me.DGV_Results_Tdip_A.AllowUserToResizeRows = False
        Me.DGV_Results_Tdip_A.AutoGenerateColumns = False
        Me.DGV_Results_Tdip_A.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Tdip_A.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Tdip_A.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle55
        Me.DGV_Results_Tdip_A.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Tdip_A.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdip_newthisperiod, Me.tdip_prdname_a, Me.tdip_prdcountry_a, Me.tdip_new_a, Me.prd_num_a})
        Me.DGV_Results_Tdip_A.DataSource = Me.BindingSource_Tdip_A
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Tdip_A.DefaultCellStyle = DataGridViewCellStyle53
        Me.DGV_Results_Tdip_A.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Tdip_A.Location = New System.Drawing.Point(482, 27)
        Me.DGV_Results_Tdip_A.MultiSelect = False
        Me.DGV_Results_Tdip_A.Name = "DGV_Results_Tdip_A"
        Me.DGV_Results_Tdip_A.ReadOnly = True
        Me.DGV_Results_Tdip_A.RowHeadersVisible = False
        Me.DGV_Results_Tdip_A.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Tdip_A.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results_Tdip_A.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Tdip_A.Size = New System.Drawing.Size(219, 143)
        Me.DGV_Results_Tdip_A.TabIndex = 85
        '
        'tdip_newthisperiod
        '
        Me.tdip_newthisperiod.DataPropertyName = "tdip_newthisperiod"
        Me.tdip_newthisperiod.HeaderText = "New"
        Me.tdip_newthisperiod.Name = "tdip_newthisperiod"
        Me.tdip_newthisperiod.ReadOnly = True
        Me.tdip_newthisperiod.Visible = False
        '
        'tdip_prdname_a
        '
        Me.tdip_prdname_a.DataPropertyName = "tdip_prdname"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdip_prdname_a.DefaultCellStyle = DataGridViewCellStyle54
        Me.tdip_prdname_a.HeaderText = "Name"
        Me.tdip_prdname_a.Name = "tdip_prdname_a"
        Me.tdip_prdname_a.ReadOnly = True
        Me.tdip_prdname_a.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdip_prdname_a.Width = 120
        '
        'tdip_prdcountry_a
        '
        Me.tdip_prdcountry_a.DataPropertyName = "tdip_prdcountry"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdip_prdcountry_a.DefaultCellStyle = DataGridViewCellStyle56
        Me.tdip_prdcountry_a.HeaderText = "Base"
        Me.tdip_prdcountry_a.Name = "tdip_prdcountry_a"
        Me.tdip_prdcountry_a.ReadOnly = True
        Me.tdip_prdcountry_a.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdip_prdcountry_a.Width = 40
        '
        'tdip_new_a
        '
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.NullValue = Nothing
        Me.tdip_new_a.DefaultCellStyle = DataGridViewCellStyle58
        Me.tdip_new_a.HeaderText = "New"
        Me.tdip_new_a.Name = "tdip_new_a"
        Me.tdip_new_a.ReadOnly = True
        Me.tdip_new_a.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdip_new_a.Width = 40
        '
        'prd_num_a
        '
        Me.prd_num_a.DataPropertyName = "prd_num"
        Me.prd_num_a.HeaderText = "Number"
        Me.prd_num_a.Name = "prd_num_a"
        Me.prd_num_a.ReadOnly = True
        Me.prd_num_a.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_num_a.Visible = False
        '
        'BindingSource_Tdip_A
        '
        Me.BindingSource_Tdip_A.AllowNew = False
        Me.BindingSource_Tdip_A.Sort = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(482, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 15)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "This period"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(318, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 15)
        Me.Label3.TabIndex = 92
        Me.Label3.Text = "Last period"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Results_Tdip_B
        '
        Me.Dgv_Results_Tdip_B.AllowUserToAddRows = False
        Me.Dgv_Results_Tdip_B.AllowUserToDeleteRows = False
        Me.Dgv_Results_Tdip_B.AllowUserToResizeColumns = False
        Me.Dgv_Results_Tdip_B.AllowUserToResizeRows = False
        Me.Dgv_Results_Tdip_B.AutoGenerateColumns = False
        Me.Dgv_Results_Tdip_B.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Tdip_B.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_Tdip_B.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle66
        Me.Dgv_Results_Tdip_B.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_Tdip_B.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdip_prdname_b, Me.tdip_prdcountry_b, Me.prd_num_b})
        Me.Dgv_Results_Tdip_B.DataSource = Me.Bindingsource_Tdip_B
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_Tdip_B.DefaultCellStyle = DataGridViewCellStyle32
        Me.Dgv_Results_Tdip_B.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Tdip_B.Location = New System.Drawing.Point(318, 27)
        Me.Dgv_Results_Tdip_B.MultiSelect = False
        Me.Dgv_Results_Tdip_B.Name = "Dgv_Results_Tdip_B"
        Me.Dgv_Results_Tdip_B.ReadOnly = True
        Me.Dgv_Results_Tdip_B.RowHeadersVisible = False
        Me.Dgv_Results_Tdip_B.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_Tdip_B.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_Tdip_B.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_Tdip_B.Size = New System.Drawing.Size(162, 143)
        Me.Dgv_Results_Tdip_B.TabIndex = 84
        '
        'tdip_prdname_b
        '
        Me.tdip_prdname_b.DataPropertyName = "tdip_prdname"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdip_prdname_b.DefaultCellStyle = DataGridViewCellStyle39
        Me.tdip_prdname_b.HeaderText = "Name"
        Me.tdip_prdname_b.Name = "tdip_prdname_b"
        Me.tdip_prdname_b.ReadOnly = True
        Me.tdip_prdname_b.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdip_prdname_b.Width = 120
        '
        'tdip_prdcountry_b
        '
        Me.tdip_prdcountry_b.DataPropertyName = "tdip_prdcountry"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdip_prdcountry_b.DefaultCellStyle = DataGridViewCellStyle41
        Me.tdip_prdcountry_b.HeaderText = "Base"
        Me.tdip_prdcountry_b.Name = "tdip_prdcountry_b"
        Me.tdip_prdcountry_b.ReadOnly = True
        Me.tdip_prdcountry_b.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdip_prdcountry_b.Width = 40
        '
        'prd_num_b
        '
        Me.prd_num_b.DataPropertyName = "prd_num"
        Me.prd_num_b.HeaderText = "Number"
        Me.prd_num_b.Name = "prd_num_b"
        Me.prd_num_b.ReadOnly = True
        Me.prd_num_b.Visible = False
        '
        'Bindingsource_Tdip_B
        '
        Me.Bindingsource_Tdip_B.AllowNew = False
        Me.Bindingsource_Tdip_B.Sort = ""
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 229)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 22)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "JOBS IN PROGRESS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(211, 22)
        Me.Label10.TabIndex = 90
        Me.Label10.Text = "IDLE PROJECT MANAGER POOL"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EiFrmTemDecJobpPrj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(872, 664)
        Me.Controls.Add(Me.Pan_Decisions)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDecJobpPrj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Job Progression Decisions (Project managers)"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Pan_Decisions.ResumeLayout(False)
        CType(Me.DGV_Results_Tdo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tdo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Results_Tdip_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tdip_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results_Tdip_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdip_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Change_Period As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Tdip_B As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_Tdip_A As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_Tdo As System.Windows.Forms.BindingSource
    Friend WithEvents Pan_Decisions As System.Windows.Forms.Panel
    Friend WithEvents LB_Options_Tdo As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DGV_Results_Tdo As System.Windows.Forms.DataGridView
    Friend WithEvents Btn_Recruit_From_Agency_To_Pool As System.Windows.Forms.Button
    Friend WithEvents LB_Options_Tdip_A As System.Windows.Forms.ListBox
    Friend WithEvents DGV_Results_Tdip_A As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results_Tdip_B As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LB_Options_Job As System.Windows.Forms.ListBox
    Friend WithEvents Mnu_Key_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Ip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tdip_newthisperiod As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents tdip_prdname_a As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdip_prdcountry_a As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdip_new_a As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_num_a As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdip_prdname_b As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdip_prdcountry_b As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_num_b As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mnu_Key_Information_Ph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tdo_reqprdnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_country As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_curpertext As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_curprdname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_curprdcountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_reqprdname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_reqprdcountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_new As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_prjmanbonus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_curprdnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_newthisperiod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
End Class
