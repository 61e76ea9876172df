<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDecOvh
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDecOvh))
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Change_Period = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information_Ip = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information_Mt = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information_Os = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Dgv_Results_MrkStaff = New System.Windows.Forms.DataGridView()
        Me.tdoh_curcompnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdoh_reqcompnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Tdoh_Mrk = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dgv_Results_MrkEffort = New System.Windows.Forms.DataGridView()
        Me.tds_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tds_curmaohsplit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tds_curcountrypreference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tds_curjobsizepreference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tds_reqmaohsplit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tds_reqcountrypreference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tds_reqjobsizepreference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tds_sect = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Tds = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_totmrksplit = New System.Windows.Forms.Label()
        Me.Pan_Decisions = New System.Windows.Forms.Panel()
        Me.lbl_keytask = New System.Windows.Forms.Label()
        Me.Btn_Projected_Turnover = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Dgv_Results_OthStaff = New System.Windows.Forms.DataGridView()
        Me.tdoh_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdoh_curcompnumstaff_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdoh_reqcompnumstaff_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdoh_reqagennumstaff_oth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdoh_ohno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Tdoh_Oth = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LB_Options_MrkEffort_Js = New System.Windows.Forms.ListBox()
        Me.LB_Options_MrkEffort_Cou = New System.Windows.Forms.ListBox()
        Me.Menu_Main.SuspendLayout()
        CType(Me.Dgv_Results_MrkStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdoh_Mrk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results_MrkEffort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Decisions.SuspendLayout()
        CType(Me.Dgv_Results_OthStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdoh_Oth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Change_Period, Me.Mnu_Key_Information, Me.Mnu_Help})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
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
        Me.Mnu_Key_Information.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Key_Information_Ip, Me.Mnu_Key_Information_Mt, Me.Mnu_Key_Information_Os})
        Me.Mnu_Key_Information.Name = "Mnu_Key_Information"
        Me.Mnu_Key_Information.Size = New System.Drawing.Size(110, 20)
        Me.Mnu_Key_Information.Text = "Key information"
        '
        'Mnu_Key_Information_Ip
        '
        Me.Mnu_Key_Information_Ip.Name = "Mnu_Key_Information_Ip"
        Me.Mnu_Key_Information_Ip.Size = New System.Drawing.Size(309, 22)
        Me.Mnu_Key_Information_Ip.Text = "Industry parameters"
        '
        'Mnu_Key_Information_Mt
        '
        Me.Mnu_Key_Information_Mt.Name = "Mnu_Key_Information_Mt"
        Me.Mnu_Key_Information_Mt.Size = New System.Drawing.Size(309, 22)
        Me.Mnu_Key_Information_Mt.Text = "Market trend"
        '
        'Mnu_Key_Information_Os
        '
        Me.Mnu_Key_Information_Os.Name = "Mnu_Key_Information_Os"
        Me.Mnu_Key_Information_Os.Size = New System.Drawing.Size(309, 22)
        Me.Mnu_Key_Information_Os.Text = "Head office, QHSE, Measurement staffing"
        '
        'Mnu_Help
        '
        Me.Mnu_Help.Name = "Mnu_Help"
        Me.Mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Mnu_Help.Text = "Help"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(174, 18)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "MARKETING DEPARTMENT"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dgv_Results_MrkStaff
        '
        Me.Dgv_Results_MrkStaff.AllowUserToAddRows = False
        Me.Dgv_Results_MrkStaff.AllowUserToDeleteRows = False
        Me.Dgv_Results_MrkStaff.AllowUserToResizeColumns = False
        Me.Dgv_Results_MrkStaff.AllowUserToResizeRows = False
        Me.Dgv_Results_MrkStaff.AutoGenerateColumns = False
        Me.Dgv_Results_MrkStaff.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_MrkStaff.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_MrkStaff.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Results_MrkStaff.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_MrkStaff.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdoh_curcompnumstaff, Me.tdoh_reqcompnumstaff})
        Me.Dgv_Results_MrkStaff.DataSource = Me.Bindingsource_Tdoh_Mrk
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_MrkStaff.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_Results_MrkStaff.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_MrkStaff.Location = New System.Drawing.Point(179, 67)
        Me.Dgv_Results_MrkStaff.MultiSelect = False
        Me.Dgv_Results_MrkStaff.Name = "Dgv_Results_MrkStaff"
        Me.Dgv_Results_MrkStaff.RowHeadersVisible = False
        Me.Dgv_Results_MrkStaff.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_MrkStaff.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_MrkStaff.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_MrkStaff.Size = New System.Drawing.Size(156, 57)
        Me.Dgv_Results_MrkStaff.TabIndex = 0
        '
        'tdoh_curcompnumstaff
        '
        Me.tdoh_curcompnumstaff.DataPropertyName = "tdoh_curcompnumstaff"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.tdoh_curcompnumstaff.DefaultCellStyle = DataGridViewCellStyle5
        Me.tdoh_curcompnumstaff.HeaderText = "Company staff"
        Me.tdoh_curcompnumstaff.Name = "tdoh_curcompnumstaff"
        Me.tdoh_curcompnumstaff.ReadOnly = True
        Me.tdoh_curcompnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdoh_curcompnumstaff.Width = 75
        '
        'tdoh_reqcompnumstaff
        '
        Me.tdoh_reqcompnumstaff.DataPropertyName = "tdoh_reqcompnumstaff"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdoh_reqcompnumstaff.DefaultCellStyle = DataGridViewCellStyle6
        Me.tdoh_reqcompnumstaff.HeaderText = "Company staff"
        Me.tdoh_reqcompnumstaff.Name = "tdoh_reqcompnumstaff"
        Me.tdoh_reqcompnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdoh_reqcompnumstaff.Width = 75
        '
        'Bindingsource_Tdoh_Mrk
        '
        Me.Bindingsource_Tdoh_Mrk.AllowNew = False
        Me.Bindingsource_Tdoh_Mrk.Sort = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(57, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "STAFFING LEVEL"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(41, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 15)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "MARKETING EFFORT"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(181, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 30)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Last period"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(256, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 30)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "This period"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Results_MrkEffort
        '
        Me.Dgv_Results_MrkEffort.AllowUserToAddRows = False
        Me.Dgv_Results_MrkEffort.AllowUserToDeleteRows = False
        Me.Dgv_Results_MrkEffort.AllowUserToResizeColumns = False
        Me.Dgv_Results_MrkEffort.AllowUserToResizeRows = False
        Me.Dgv_Results_MrkEffort.AutoGenerateColumns = False
        Me.Dgv_Results_MrkEffort.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_MrkEffort.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_MrkEffort.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Dgv_Results_MrkEffort.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_MrkEffort.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tds_desc, Me.tds_curmaohsplit, Me.tds_curcountrypreference, Me.tds_curjobsizepreference, Me.tds_reqmaohsplit, Me.tds_reqcountrypreference, Me.tds_reqjobsizepreference, Me.tds_sect})
        Me.Dgv_Results_MrkEffort.DataSource = Me.Bindingsource_Tds
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_MrkEffort.DefaultCellStyle = DataGridViewCellStyle7
        Me.Dgv_Results_MrkEffort.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_MrkEffort.Location = New System.Drawing.Point(179, 166)
        Me.Dgv_Results_MrkEffort.MultiSelect = False
        Me.Dgv_Results_MrkEffort.Name = "Dgv_Results_MrkEffort"
        Me.Dgv_Results_MrkEffort.RowHeadersVisible = False
        Me.Dgv_Results_MrkEffort.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_MrkEffort.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_MrkEffort.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_MrkEffort.Size = New System.Drawing.Size(805, 153)
        Me.Dgv_Results_MrkEffort.TabIndex = 4
        '
        'tds_desc
        '
        Me.tds_desc.DataPropertyName = "tds_desc"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.tds_desc.DefaultCellStyle = DataGridViewCellStyle10
        Me.tds_desc.HeaderText = "Sector"
        Me.tds_desc.Name = "tds_desc"
        Me.tds_desc.ReadOnly = True
        Me.tds_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_desc.Width = 150
        '
        'tds_curmaohsplit
        '
        Me.tds_curmaohsplit.DataPropertyName = "tds_curmaohsplit"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.Format = "##0 \%"
        Me.tds_curmaohsplit.DefaultCellStyle = DataGridViewCellStyle11
        Me.tds_curmaohsplit.HeaderText = "% split"
        Me.tds_curmaohsplit.Name = "tds_curmaohsplit"
        Me.tds_curmaohsplit.ReadOnly = True
        Me.tds_curmaohsplit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_curmaohsplit.Width = 65
        '
        'tds_curcountrypreference
        '
        Me.tds_curcountrypreference.DataPropertyName = "tds_curcountrypreference"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.tds_curcountrypreference.DefaultCellStyle = DataGridViewCellStyle12
        Me.tds_curcountrypreference.HeaderText = "Country preference"
        Me.tds_curcountrypreference.Name = "tds_curcountrypreference"
        Me.tds_curcountrypreference.ReadOnly = True
        Me.tds_curcountrypreference.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_curcountrypreference.Width = 130
        '
        'tds_curjobsizepreference
        '
        Me.tds_curjobsizepreference.DataPropertyName = "tds_curjobsizepreference"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.tds_curjobsizepreference.DefaultCellStyle = DataGridViewCellStyle13
        Me.tds_curjobsizepreference.HeaderText = "Job size preference"
        Me.tds_curjobsizepreference.Name = "tds_curjobsizepreference"
        Me.tds_curjobsizepreference.ReadOnly = True
        Me.tds_curjobsizepreference.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_curjobsizepreference.Width = 130
        '
        'tds_reqmaohsplit
        '
        Me.tds_reqmaohsplit.DataPropertyName = "tds_reqmaohsplit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tds_reqmaohsplit.DefaultCellStyle = DataGridViewCellStyle2
        Me.tds_reqmaohsplit.HeaderText = "% split"
        Me.tds_reqmaohsplit.Name = "tds_reqmaohsplit"
        Me.tds_reqmaohsplit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_reqmaohsplit.Width = 65
        '
        'tds_reqcountrypreference
        '
        Me.tds_reqcountrypreference.DataPropertyName = "tds_reqcountrypreference"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tds_reqcountrypreference.DefaultCellStyle = DataGridViewCellStyle3
        Me.tds_reqcountrypreference.HeaderText = "Country preference"
        Me.tds_reqcountrypreference.Name = "tds_reqcountrypreference"
        Me.tds_reqcountrypreference.ReadOnly = True
        Me.tds_reqcountrypreference.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_reqcountrypreference.Width = 130
        '
        'tds_reqjobsizepreference
        '
        Me.tds_reqjobsizepreference.DataPropertyName = "tds_reqjobsizepreference"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tds_reqjobsizepreference.DefaultCellStyle = DataGridViewCellStyle8
        Me.tds_reqjobsizepreference.HeaderText = "Job size preference"
        Me.tds_reqjobsizepreference.Name = "tds_reqjobsizepreference"
        Me.tds_reqjobsizepreference.ReadOnly = True
        Me.tds_reqjobsizepreference.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_reqjobsizepreference.Width = 130
        '
        'tds_sect
        '
        Me.tds_sect.HeaderText = "Sector Id"
        Me.tds_sect.Name = "tds_sect"
        Me.tds_sect.ReadOnly = True
        Me.tds_sect.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tds_sect.Visible = False
        '
        'Bindingsource_Tds
        '
        Me.Bindingsource_Tds.AllowNew = False
        Me.Bindingsource_Tds.Sort = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(330, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(324, 15)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Last period"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(655, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(323, 15)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "This period"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_totmrksplit
        '
        Me.lbl_totmrksplit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_totmrksplit.ForeColor = System.Drawing.Color.Black
        Me.lbl_totmrksplit.Location = New System.Drawing.Point(656, 322)
        Me.lbl_totmrksplit.Name = "lbl_totmrksplit"
        Me.lbl_totmrksplit.Size = New System.Drawing.Size(65, 15)
        Me.lbl_totmrksplit.TabIndex = 88
        Me.lbl_totmrksplit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Decisions
        '
        Me.Pan_Decisions.Controls.Add(Me.lbl_keytask)
        Me.Pan_Decisions.Controls.Add(Me.Btn_Projected_Turnover)
        Me.Pan_Decisions.Controls.Add(Me.Label9)
        Me.Pan_Decisions.Controls.Add(Me.Label11)
        Me.Pan_Decisions.Controls.Add(Me.Dgv_Results_OthStaff)
        Me.Pan_Decisions.Controls.Add(Me.Label8)
        Me.Pan_Decisions.Controls.Add(Me.Label7)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_MrkEffort_Js)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_MrkEffort_Cou)
        Me.Pan_Decisions.Controls.Add(Me.Label10)
        Me.Pan_Decisions.Controls.Add(Me.lbl_totmrksplit)
        Me.Pan_Decisions.Controls.Add(Me.Dgv_Results_MrkStaff)
        Me.Pan_Decisions.Controls.Add(Me.Label6)
        Me.Pan_Decisions.Controls.Add(Me.Label1)
        Me.Pan_Decisions.Controls.Add(Me.Label5)
        Me.Pan_Decisions.Controls.Add(Me.Label2)
        Me.Pan_Decisions.Controls.Add(Me.Dgv_Results_MrkEffort)
        Me.Pan_Decisions.Controls.Add(Me.Label3)
        Me.Pan_Decisions.Controls.Add(Me.Label4)
        Me.Pan_Decisions.Location = New System.Drawing.Point(0, 37)
        Me.Pan_Decisions.Name = "Pan_Decisions"
        Me.Pan_Decisions.Size = New System.Drawing.Size(994, 545)
        Me.Pan_Decisions.TabIndex = 89
        '
        'lbl_keytask
        '
        Me.lbl_keytask.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.lbl_keytask.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_keytask.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl_keytask.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_keytask.Location = New System.Drawing.Point(513, 471)
        Me.lbl_keytask.Name = "lbl_keytask"
        Me.lbl_keytask.Size = New System.Drawing.Size(423, 47)
        Me.lbl_keytask.TabIndex = 386
        Me.lbl_keytask.Text = resources.GetString("lbl_keytask.Text")
        '
        'Btn_Projected_Turnover
        '
        Me.Btn_Projected_Turnover.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Projected_Turnover.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Projected_Turnover.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Projected_Turnover.Location = New System.Drawing.Point(516, 521)
        Me.Btn_Projected_Turnover.Name = "Btn_Projected_Turnover"
        Me.Btn_Projected_Turnover.Size = New System.Drawing.Size(322, 17)
        Me.Btn_Projected_Turnover.TabIndex = 12
        Me.Btn_Projected_Turnover.Text = "Calculate projected turnover for jobs in progress"
        Me.Btn_Projected_Turnover.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(280, 378)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 30)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Last period"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(355, 378)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(149, 30)
        Me.Label11.TabIndex = 94
        Me.Label11.Text = "This period"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Results_OthStaff
        '
        Me.Dgv_Results_OthStaff.AllowUserToAddRows = False
        Me.Dgv_Results_OthStaff.AllowUserToDeleteRows = False
        Me.Dgv_Results_OthStaff.AllowUserToResizeColumns = False
        Me.Dgv_Results_OthStaff.AllowUserToResizeRows = False
        Me.Dgv_Results_OthStaff.AutoGenerateColumns = False
        Me.Dgv_Results_OthStaff.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_OthStaff.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_OthStaff.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_Results_OthStaff.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_OthStaff.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdoh_desc, Me.tdoh_curcompnumstaff_oth, Me.tdoh_reqcompnumstaff_oth, Me.tdoh_reqagennumstaff_oth, Me.tdoh_ohno})
        Me.Dgv_Results_OthStaff.DataSource = Me.Bindingsource_Tdoh_Oth
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_OthStaff.DefaultCellStyle = DataGridViewCellStyle16
        Me.Dgv_Results_OthStaff.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_OthStaff.Location = New System.Drawing.Point(179, 410)
        Me.Dgv_Results_OthStaff.MultiSelect = False
        Me.Dgv_Results_OthStaff.Name = "Dgv_Results_OthStaff"
        Me.Dgv_Results_OthStaff.RowHeadersVisible = False
        Me.Dgv_Results_OthStaff.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_OthStaff.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_OthStaff.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_OthStaff.Size = New System.Drawing.Size(328, 108)
        Me.Dgv_Results_OthStaff.TabIndex = 10
        '
        'tdoh_desc
        '
        Me.tdoh_desc.DataPropertyName = "tdoh_desc"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.tdoh_desc.DefaultCellStyle = DataGridViewCellStyle17
        Me.tdoh_desc.HeaderText = "Department"
        Me.tdoh_desc.Name = "tdoh_desc"
        Me.tdoh_desc.ReadOnly = True
        Me.tdoh_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tdoh_curcompnumstaff_oth
        '
        Me.tdoh_curcompnumstaff_oth.DataPropertyName = "tdoh_curcompnumstaff"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.tdoh_curcompnumstaff_oth.DefaultCellStyle = DataGridViewCellStyle18
        Me.tdoh_curcompnumstaff_oth.HeaderText = "Company staff"
        Me.tdoh_curcompnumstaff_oth.Name = "tdoh_curcompnumstaff_oth"
        Me.tdoh_curcompnumstaff_oth.ReadOnly = True
        Me.tdoh_curcompnumstaff_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdoh_curcompnumstaff_oth.Width = 75
        '
        'tdoh_reqcompnumstaff_oth
        '
        Me.tdoh_reqcompnumstaff_oth.DataPropertyName = "tdoh_reqcompnumstaff"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdoh_reqcompnumstaff_oth.DefaultCellStyle = DataGridViewCellStyle19
        Me.tdoh_reqcompnumstaff_oth.HeaderText = "Company staff"
        Me.tdoh_reqcompnumstaff_oth.Name = "tdoh_reqcompnumstaff_oth"
        Me.tdoh_reqcompnumstaff_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdoh_reqcompnumstaff_oth.Width = 75
        '
        'tdoh_reqagennumstaff_oth
        '
        Me.tdoh_reqagennumstaff_oth.DataPropertyName = "tdoh_reqagennumstaff"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdoh_reqagennumstaff_oth.DefaultCellStyle = DataGridViewCellStyle15
        Me.tdoh_reqagennumstaff_oth.HeaderText = "Agency staff"
        Me.tdoh_reqagennumstaff_oth.Name = "tdoh_reqagennumstaff_oth"
        Me.tdoh_reqagennumstaff_oth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdoh_reqagennumstaff_oth.Width = 75
        '
        'tdoh_ohno
        '
        Me.tdoh_ohno.HeaderText = "Number"
        Me.tdoh_ohno.Name = "tdoh_ohno"
        Me.tdoh_ohno.ReadOnly = True
        Me.tdoh_ohno.Visible = False
        '
        'Bindingsource_Tdoh_Oth
        '
        Me.Bindingsource_Tdoh_Oth.AllowNew = False
        Me.Bindingsource_Tdoh_Oth.Sort = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(53, 407)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 15)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "STAFFING LEVEL"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 358)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(174, 20)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "OTHER DEPARTMENTS"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_Options_MrkEffort_Js
        '
        Me.LB_Options_MrkEffort_Js.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_MrkEffort_Js.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_MrkEffort_Js.FormattingEnabled = True
        Me.LB_Options_MrkEffort_Js.Location = New System.Drawing.Point(852, 322)
        Me.LB_Options_MrkEffort_Js.Name = "LB_Options_MrkEffort_Js"
        Me.LB_Options_MrkEffort_Js.Size = New System.Drawing.Size(128, 56)
        Me.LB_Options_MrkEffort_Js.TabIndex = 8
        Me.LB_Options_MrkEffort_Js.Visible = False
        '
        'LB_Options_MrkEffort_Cou
        '
        Me.LB_Options_MrkEffort_Cou.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_MrkEffort_Cou.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_MrkEffort_Cou.FormattingEnabled = True
        Me.LB_Options_MrkEffort_Cou.Location = New System.Drawing.Point(723, 322)
        Me.LB_Options_MrkEffort_Cou.Name = "LB_Options_MrkEffort_Cou"
        Me.LB_Options_MrkEffort_Cou.Size = New System.Drawing.Size(128, 56)
        Me.LB_Options_MrkEffort_Cou.TabIndex = 5
        Me.LB_Options_MrkEffort_Cou.Visible = False
        '
        'EiFrmTemDecOvh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 591)
        Me.Controls.Add(Me.Pan_Decisions)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDecOvh"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Overhead Decisions"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Dgv_Results_MrkStaff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdoh_Mrk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results_MrkEffort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Decisions.ResumeLayout(False)
        CType(Me.Dgv_Results_OthStaff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdoh_Oth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Change_Period As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Bindingsource_Tdoh_Mrk As System.Windows.Forms.BindingSource
    Friend WithEvents Dgv_Results_MrkStaff As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Bindingsource_Tds As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results_MrkEffort As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_totmrksplit As System.Windows.Forms.Label
    Friend WithEvents Pan_Decisions As System.Windows.Forms.Panel
    Friend WithEvents LB_Options_MrkEffort_Cou As System.Windows.Forms.ListBox
    Friend WithEvents LB_Options_MrkEffort_Js As System.Windows.Forms.ListBox
    Friend WithEvents Bindingsource_Tdoh_Oth As System.Windows.Forms.BindingSource
    Friend WithEvents Dgv_Results_OthStaff As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Mnu_Key_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Ip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Os As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Mt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tds_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tds_curmaohsplit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tds_curcountrypreference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tds_curjobsizepreference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tds_reqmaohsplit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tds_reqcountrypreference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tds_reqjobsizepreference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tds_sect As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdoh_curcompnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdoh_reqcompnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdoh_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdoh_curcompnumstaff_oth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdoh_reqcompnumstaff_oth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdoh_reqagennumstaff_oth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdoh_ohno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btn_Projected_Turnover As System.Windows.Forms.Button
    Friend WithEvents lbl_keytask As System.Windows.Forms.Label
End Class
