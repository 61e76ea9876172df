<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDecJobpLab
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDecJobpLab))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Menu_Main = New System.Windows.Forms.MenuStrip
        Me.Mnu_Change_Period = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Key_Information = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Key_Information_Ip = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Pan_Decisions = New System.Windows.Forms.Panel
        Me.DGV_Results_Tdo = New System.Windows.Forms.DataGridView
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_country = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_sectshort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_plandur = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_remainingstatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_progressstatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_curpertext = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_totplanlab = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_ownlabstart = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_ownlabti = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_ownlabnew = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_ownlabto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_ownlabpay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_ownlaballoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_sublabstart = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_sublabadd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_sublabrel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_sublaballoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdo_totlaballoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource_Tdo = New System.Windows.Forms.BindingSource(Me.components)
        Me.LB_Options_Tdo = New System.Windows.Forms.ListBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl_ilendper = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lbl_iltran = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lbl_ilavail = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txttdg_ilpayoff = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.lbltdg_noidllab = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Bindingsource_Tdg = New System.Windows.Forms.BindingSource(Me.components)
        Me.Menu_Main.SuspendLayout()
        Me.Pan_Decisions.SuspendLayout()
        CType(Me.DGV_Results_Tdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdg, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Mnu_Key_Information.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Key_Information_Ip})
        Me.Mnu_Key_Information.Name = "Mnu_Key_Information"
        Me.Mnu_Key_Information.Size = New System.Drawing.Size(110, 20)
        Me.Mnu_Key_Information.Text = "Key information"
        '
        'Mnu_Key_Information_Ip
        '
        Me.Mnu_Key_Information_Ip.Name = "Mnu_Key_Information_Ip"
        Me.Mnu_Key_Information_Ip.Size = New System.Drawing.Size(192, 22)
        Me.Mnu_Key_Information_Ip.Text = "Industry parameters"
        '
        'Mnu_Help
        '
        Me.Mnu_Help.Name = "Mnu_Help"
        Me.Mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Mnu_Help.Text = "Help"
        '
        'Pan_Decisions
        '
        Me.Pan_Decisions.Controls.Add(Me.DGV_Results_Tdo)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Tdo)
        Me.Pan_Decisions.Controls.Add(Me.Label19)
        Me.Pan_Decisions.Controls.Add(Me.Label43)
        Me.Pan_Decisions.Controls.Add(Me.Label18)
        Me.Pan_Decisions.Controls.Add(Me.Label13)
        Me.Pan_Decisions.Controls.Add(Me.Label16)
        Me.Pan_Decisions.Controls.Add(Me.lbl_ilendper)
        Me.Pan_Decisions.Controls.Add(Me.Label17)
        Me.Pan_Decisions.Controls.Add(Me.lbl_iltran)
        Me.Pan_Decisions.Controls.Add(Me.Label15)
        Me.Pan_Decisions.Controls.Add(Me.lbl_ilavail)
        Me.Pan_Decisions.Controls.Add(Me.Label14)
        Me.Pan_Decisions.Controls.Add(Me.txttdg_ilpayoff)
        Me.Pan_Decisions.Controls.Add(Me.Label12)
        Me.Pan_Decisions.Controls.Add(Me.lbltdg_noidllab)
        Me.Pan_Decisions.Controls.Add(Me.Label11)
        Me.Pan_Decisions.Controls.Add(Me.Label9)
        Me.Pan_Decisions.Controls.Add(Me.Label8)
        Me.Pan_Decisions.Controls.Add(Me.Label7)
        Me.Pan_Decisions.Controls.Add(Me.Label6)
        Me.Pan_Decisions.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pan_Decisions.Location = New System.Drawing.Point(0, 24)
        Me.Pan_Decisions.Name = "Pan_Decisions"
        Me.Pan_Decisions.Size = New System.Drawing.Size(992, 598)
        Me.Pan_Decisions.TabIndex = 50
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Tdo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Results_Tdo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Tdo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum, Me.tdo_country, Me.tdo_sectshort, Me.tdo_plandur, Me.tdo_remainingstatus, Me.tdo_progressstatus, Me.tdo_curpertext, Me.tdo_totplanlab, Me.tdo_ownlabstart, Me.tdo_ownlabti, Me.tdo_ownlabnew, Me.tdo_ownlabto, Me.tdo_ownlabpay, Me.tdo_ownlaballoc, Me.tdo_sublabstart, Me.tdo_sublabadd, Me.tdo_sublabrel, Me.tdo_sublaballoc, Me.tdo_totlaballoc})
        Me.DGV_Results_Tdo.DataSource = Me.BindingSource_Tdo
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Tdo.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_Results_Tdo.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Tdo.Location = New System.Drawing.Point(3, 269)
        Me.DGV_Results_Tdo.MultiSelect = False
        Me.DGV_Results_Tdo.Name = "DGV_Results_Tdo"
        Me.DGV_Results_Tdo.RowHeadersVisible = False
        Me.DGV_Results_Tdo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Tdo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results_Tdo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Tdo.Size = New System.Drawing.Size(977, 266)
        Me.DGV_Results_Tdo.TabIndex = 141
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle9
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum.Width = 30
        '
        'tdo_country
        '
        Me.tdo_country.DataPropertyName = "tdo_country"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdo_country.DefaultCellStyle = DataGridViewCellStyle10
        Me.tdo_country.HeaderText = "In"
        Me.tdo_country.Name = "tdo_country"
        Me.tdo_country.ReadOnly = True
        Me.tdo_country.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_country.Width = 35
        '
        'tdo_sectshort
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdo_sectshort.DefaultCellStyle = DataGridViewCellStyle11
        Me.tdo_sectshort.HeaderText = "Sec"
        Me.tdo_sectshort.Name = "tdo_sectshort"
        Me.tdo_sectshort.ReadOnly = True
        Me.tdo_sectshort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_sectshort.Width = 35
        '
        'tdo_plandur
        '
        Me.tdo_plandur.DataPropertyName = "tdo_plandur"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdo_plandur.DefaultCellStyle = DataGridViewCellStyle12
        Me.tdo_plandur.HeaderText = "Plan Dur"
        Me.tdo_plandur.Name = "tdo_plandur"
        Me.tdo_plandur.ReadOnly = True
        Me.tdo_plandur.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_plandur.Width = 35
        '
        'tdo_remainingstatus
        '
        Me.tdo_remainingstatus.DataPropertyName = "tdo_remainingstatus"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdo_remainingstatus.DefaultCellStyle = DataGridViewCellStyle13
        Me.tdo_remainingstatus.HeaderText = "Remaining planned periods"
        Me.tdo_remainingstatus.Name = "tdo_remainingstatus"
        Me.tdo_remainingstatus.ReadOnly = True
        Me.tdo_remainingstatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_remainingstatus.Width = 180
        '
        'tdo_progressstatus
        '
        Me.tdo_progressstatus.DataPropertyName = "tdo_progressstatus"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdo_progressstatus.DefaultCellStyle = DataGridViewCellStyle14
        Me.tdo_progressstatus.HeaderText = "Progress so far"
        Me.tdo_progressstatus.Name = "tdo_progressstatus"
        Me.tdo_progressstatus.ReadOnly = True
        Me.tdo_progressstatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_progressstatus.Width = 120
        '
        'tdo_curpertext
        '
        Me.tdo_curpertext.DataPropertyName = "tdo_curpertext"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tdo_curpertext.DefaultCellStyle = DataGridViewCellStyle2
        Me.tdo_curpertext.HeaderText = "Status"
        Me.tdo_curpertext.Name = "tdo_curpertext"
        Me.tdo_curpertext.ReadOnly = True
        Me.tdo_curpertext.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_curpertext.Width = 70
        '
        'tdo_totplanlab
        '
        Me.tdo_totplanlab.DataPropertyName = "tdo_totplanlab"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdo_totplanlab.DefaultCellStyle = DataGridViewCellStyle3
        Me.tdo_totplanlab.HeaderText = "Plan lab"
        Me.tdo_totplanlab.Name = "tdo_totplanlab"
        Me.tdo_totplanlab.ReadOnly = True
        Me.tdo_totplanlab.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_totplanlab.Width = 38
        '
        'tdo_ownlabstart
        '
        Me.tdo_ownlabstart.DataPropertyName = "tdo_ownlabstart"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdo_ownlabstart.DefaultCellStyle = DataGridViewCellStyle4
        Me.tdo_ownlabstart.HeaderText = "Last per"
        Me.tdo_ownlabstart.Name = "tdo_ownlabstart"
        Me.tdo_ownlabstart.ReadOnly = True
        Me.tdo_ownlabstart.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_ownlabstart.Width = 38
        '
        'tdo_ownlabti
        '
        Me.tdo_ownlabti.DataPropertyName = "tdo_ownlabti"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.tdo_ownlabti.DefaultCellStyle = DataGridViewCellStyle5
        Me.tdo_ownlabti.HeaderText = "From ILP"
        Me.tdo_ownlabti.Name = "tdo_ownlabti"
        Me.tdo_ownlabti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_ownlabti.Width = 38
        '
        'tdo_ownlabnew
        '
        Me.tdo_ownlabnew.DataPropertyName = "tdo_ownlabnew"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.tdo_ownlabnew.DefaultCellStyle = DataGridViewCellStyle6
        Me.tdo_ownlabnew.HeaderText = "New"
        Me.tdo_ownlabnew.Name = "tdo_ownlabnew"
        Me.tdo_ownlabnew.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_ownlabnew.Width = 38
        '
        'tdo_ownlabto
        '
        Me.tdo_ownlabto.DataPropertyName = "tdo_ownlabto"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.tdo_ownlabto.DefaultCellStyle = DataGridViewCellStyle7
        Me.tdo_ownlabto.HeaderText = "To ILP"
        Me.tdo_ownlabto.Name = "tdo_ownlabto"
        Me.tdo_ownlabto.Width = 38
        '
        'tdo_ownlabpay
        '
        Me.tdo_ownlabpay.DataPropertyName = "tdo_ownlabpay"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.tdo_ownlabpay.DefaultCellStyle = DataGridViewCellStyle15
        Me.tdo_ownlabpay.HeaderText = "Paid off"
        Me.tdo_ownlabpay.Name = "tdo_ownlabpay"
        Me.tdo_ownlabpay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_ownlabpay.Width = 38
        '
        'tdo_ownlaballoc
        '
        Me.tdo_ownlaballoc.DataPropertyName = "tdo_ownlaballoc"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdo_ownlaballoc.DefaultCellStyle = DataGridViewCellStyle16
        Me.tdo_ownlaballoc.HeaderText = "On site"
        Me.tdo_ownlaballoc.Name = "tdo_ownlaballoc"
        Me.tdo_ownlaballoc.ReadOnly = True
        Me.tdo_ownlaballoc.Width = 38
        '
        'tdo_sublabstart
        '
        Me.tdo_sublabstart.DataPropertyName = "tdo_sublabstart"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdo_sublabstart.DefaultCellStyle = DataGridViewCellStyle17
        Me.tdo_sublabstart.HeaderText = "End last"
        Me.tdo_sublabstart.Name = "tdo_sublabstart"
        Me.tdo_sublabstart.ReadOnly = True
        Me.tdo_sublabstart.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_sublabstart.Width = 38
        '
        'tdo_sublabadd
        '
        Me.tdo_sublabadd.DataPropertyName = "tdo_sublabadd"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.tdo_sublabadd.DefaultCellStyle = DataGridViewCellStyle18
        Me.tdo_sublabadd.HeaderText = "Take on"
        Me.tdo_sublabadd.Name = "tdo_sublabadd"
        Me.tdo_sublabadd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_sublabadd.Width = 38
        '
        'tdo_sublabrel
        '
        Me.tdo_sublabrel.DataPropertyName = "tdo_sublabrel"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        Me.tdo_sublabrel.DefaultCellStyle = DataGridViewCellStyle19
        Me.tdo_sublabrel.HeaderText = "Lay off"
        Me.tdo_sublabrel.Name = "tdo_sublabrel"
        Me.tdo_sublabrel.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_sublabrel.Width = 38
        '
        'tdo_sublaballoc
        '
        Me.tdo_sublaballoc.DataPropertyName = "tdo_sublaballoc"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdo_sublaballoc.DefaultCellStyle = DataGridViewCellStyle20
        Me.tdo_sublaballoc.HeaderText = "On site"
        Me.tdo_sublaballoc.Name = "tdo_sublaballoc"
        Me.tdo_sublaballoc.ReadOnly = True
        Me.tdo_sublaballoc.Width = 38
        '
        'tdo_totlaballoc
        '
        Me.tdo_totlaballoc.DataPropertyName = "tdo_totlaballoc"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdo_totlaballoc.DefaultCellStyle = DataGridViewCellStyle21
        Me.tdo_totlaballoc.HeaderText = "Total"
        Me.tdo_totlaballoc.Name = "tdo_totlaballoc"
        Me.tdo_totlaballoc.ReadOnly = True
        Me.tdo_totlaballoc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdo_totlaballoc.Width = 38
        '
        'BindingSource_Tdo
        '
        Me.BindingSource_Tdo.AllowNew = False
        Me.BindingSource_Tdo.Sort = ""
        '
        'LB_Options_Tdo
        '
        Me.LB_Options_Tdo.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Tdo.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Tdo.FormattingEnabled = True
        Me.LB_Options_Tdo.Location = New System.Drawing.Point(3, 540)
        Me.LB_Options_Tdo.Name = "LB_Options_Tdo"
        Me.LB_Options_Tdo.Size = New System.Drawing.Size(306, 17)
        Me.LB_Options_Tdo.TabIndex = 121
        Me.LB_Options_Tdo.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(775, 238)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(151, 15)
        Me.Label19.TabIndex = 140
        Me.Label19.Text = "Subcontractors"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(547, 238)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(227, 15)
        Me.Label43.TabIndex = 139
        Me.Label43.Text = "Own labour"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(660, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 15)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "From site"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(584, 253)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 15)
        Me.Label13.TabIndex = 137
        Me.Label13.Text = "To site"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(438, 253)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 15)
        Me.Label16.TabIndex = 136
        Me.Label16.Text = "This period"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ilendper
        '
        Me.lbl_ilendper.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_ilendper.ForeColor = System.Drawing.Color.Black
        Me.lbl_ilendper.Location = New System.Drawing.Point(418, 163)
        Me.lbl_ilendper.Name = "lbl_ilendper"
        Me.lbl_ilendper.Size = New System.Drawing.Size(30, 15)
        Me.lbl_ilendper.TabIndex = 135
        Me.lbl_ilendper.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(181, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 15)
        Me.Label17.TabIndex = 134
        Me.Label17.Text = "Number left in the idle pool:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_iltran
        '
        Me.lbl_iltran.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_iltran.ForeColor = System.Drawing.Color.Black
        Me.lbl_iltran.Location = New System.Drawing.Point(418, 141)
        Me.lbl_iltran.Name = "lbl_iltran"
        Me.lbl_iltran.Size = New System.Drawing.Size(30, 15)
        Me.lbl_iltran.TabIndex = 133
        Me.lbl_iltran.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(181, 141)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(230, 15)
        Me.Label15.TabIndex = 132
        Me.Label15.Text = "Net transfers:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ilavail
        '
        Me.lbl_ilavail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_ilavail.ForeColor = System.Drawing.Color.Black
        Me.lbl_ilavail.Location = New System.Drawing.Point(418, 95)
        Me.lbl_ilavail.Name = "lbl_ilavail"
        Me.lbl_ilavail.Size = New System.Drawing.Size(30, 15)
        Me.lbl_ilavail.TabIndex = 131
        Me.lbl_ilavail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(181, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(230, 15)
        Me.Label14.TabIndex = 130
        Me.Label14.Text = "Number available for jobs in progress:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txttdg_ilpayoff
        '
        Me.txttdg_ilpayoff.Location = New System.Drawing.Point(416, 69)
        Me.txttdg_ilpayoff.Name = "txttdg_ilpayoff"
        Me.txttdg_ilpayoff.Size = New System.Drawing.Size(32, 21)
        Me.txttdg_ilpayoff.TabIndex = 119
        Me.txttdg_ilpayoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(241, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(170, 15)
        Me.Label12.TabIndex = 129
        Me.Label12.Text = "Number to layoff:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltdg_noidllab
        '
        Me.lbltdg_noidllab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltdg_noidllab.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_noidllab.Location = New System.Drawing.Point(418, 49)
        Me.lbltdg_noidllab.Name = "lbltdg_noidllab"
        Me.lbltdg_noidllab.Size = New System.Drawing.Size(30, 15)
        Me.lbltdg_noidllab.TabIndex = 128
        Me.lbltdg_noidllab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(241, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(170, 15)
        Me.Label11.TabIndex = 127
        Me.Label11.Text = "Number in the idle pool:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 234)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(211, 22)
        Me.Label9.TabIndex = 126
        Me.Label9.Text = "JOBS IN PROGRESS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(238, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(173, 15)
        Me.Label8.TabIndex = 125
        Me.Label8.Text = "AFTER DECISIONS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(238, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(173, 15)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "START OF THE PERIOD"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(211, 22)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = "IDLE LABOUR POOL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bindingsource_Tdg
        '
        Me.Bindingsource_Tdg.AllowNew = False
        Me.Bindingsource_Tdg.Sort = ""
        '
        'EiFrmTemDecJobpLab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 642)
        Me.Controls.Add(Me.Pan_Decisions)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDecJobpLab"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Job Progression Decisions (Labour)"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Pan_Decisions.ResumeLayout(False)
        Me.Pan_Decisions.PerformLayout()
        CType(Me.DGV_Results_Tdo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tdo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Change_Period As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Tdg As System.Windows.Forms.BindingSource
    Friend WithEvents Pan_Decisions As System.Windows.Forms.Panel
    Friend WithEvents LB_Options_Tdo As System.Windows.Forms.ListBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_ilendper As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbl_iltran As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_ilavail As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txttdg_ilpayoff As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbltdg_noidllab As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DGV_Results_Tdo As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource_Tdo As System.Windows.Forms.BindingSource
    Friend WithEvents Mnu_Key_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Ip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_country As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_sectshort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_plandur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_remainingstatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_progressstatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_curpertext As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_totplanlab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_ownlabstart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_ownlabti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_ownlabnew As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_ownlabto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_ownlabpay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_ownlaballoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_sublabstart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_sublabadd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_sublabrel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_sublaballoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdo_totlaballoc As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
