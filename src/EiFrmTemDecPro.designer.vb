<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDecPro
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDecPro))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip
        Me.Mnu_Change_Period = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Key_Information = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Key_Information_Ip = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Key_Information_Ci = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Bindingsource_Tdp_U = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pan_Decisions = New System.Windows.Forms.Panel
        Me.LB_Options_Client_Details = New System.Windows.Forms.ListBox
        Me.LB_Options_Set_Bid = New System.Windows.Forms.ListBox
        Me.LB_Options_Bid = New System.Windows.Forms.ListBox
        Me.LB_Options_Job_Details = New System.Windows.Forms.ListBox
        Me.DGV_Results_U = New System.Windows.Forms.DataGridView
        Me.joo_jobnum_u = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitted = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdp_bid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tdp_submitted = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dgv_Results_V = New System.Windows.Forms.DataGridView
        Me.joo_jobnum_v = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cou_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_sizedesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_approxval = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_dur = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BindingSource_Tdp_V = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pan_Restrictions = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.lbl_timescapitalbase = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl_valueofworkcanbewon = New System.Windows.Forms.Label
        Me.lbl_maxworkload = New System.Windows.Forms.Label
        Me.lbl_finalcapbseval = New System.Windows.Forms.Label
        Me.InitialForwardWorkloadValue = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lbl_maxnumjobscanbewon = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbltdg_maxnumongoingjobs = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbltdg_initnumongoingjobs = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Menu_Main.SuspendLayout()
        CType(Me.Bindingsource_Tdp_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Decisions.SuspendLayout()
        CType(Me.DGV_Results_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results_V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tdp_V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Restrictions.SuspendLayout()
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
        Me.Mnu_Key_Information.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Key_Information_Ip, Me.Mnu_Key_Information_Ci})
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
        'Mnu_Key_Information_Ci
        '
        Me.Mnu_Key_Information_Ci.Name = "Mnu_Key_Information_Ci"
        Me.Mnu_Key_Information_Ci.Size = New System.Drawing.Size(192, 22)
        Me.Mnu_Key_Information_Ci.Text = "Client information"
        '
        'Mnu_Help
        '
        Me.Mnu_Help.Name = "Mnu_Help"
        Me.Mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Mnu_Help.Text = "Help"
        '
        'Bindingsource_Tdp_U
        '
        Me.Bindingsource_Tdp_U.AllowNew = False
        Me.Bindingsource_Tdp_U.Sort = ""
        '
        'Pan_Decisions
        '
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Client_Details)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Set_Bid)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Bid)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options_Job_Details)
        Me.Pan_Decisions.Controls.Add(Me.DGV_Results_U)
        Me.Pan_Decisions.Controls.Add(Me.Dgv_Results_V)
        Me.Pan_Decisions.Location = New System.Drawing.Point(3, 144)
        Me.Pan_Decisions.Name = "Pan_Decisions"
        Me.Pan_Decisions.Size = New System.Drawing.Size(985, 500)
        Me.Pan_Decisions.TabIndex = 89
        '
        'LB_Options_Client_Details
        '
        Me.LB_Options_Client_Details.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Client_Details.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Client_Details.FormattingEnabled = True
        Me.LB_Options_Client_Details.Location = New System.Drawing.Point(618, 477)
        Me.LB_Options_Client_Details.Name = "LB_Options_Client_Details"
        Me.LB_Options_Client_Details.Size = New System.Drawing.Size(190, 17)
        Me.LB_Options_Client_Details.TabIndex = 4
        Me.LB_Options_Client_Details.Visible = False
        '
        'LB_Options_Set_Bid
        '
        Me.LB_Options_Set_Bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Set_Bid.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Set_Bid.FormattingEnabled = True
        Me.LB_Options_Set_Bid.Location = New System.Drawing.Point(887, 477)
        Me.LB_Options_Set_Bid.Name = "LB_Options_Set_Bid"
        Me.LB_Options_Set_Bid.Size = New System.Drawing.Size(72, 17)
        Me.LB_Options_Set_Bid.TabIndex = 8
        Me.LB_Options_Set_Bid.Visible = False
        '
        'LB_Options_Bid
        '
        Me.LB_Options_Bid.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Bid.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Bid.FormattingEnabled = True
        Me.LB_Options_Bid.Location = New System.Drawing.Point(845, 477)
        Me.LB_Options_Bid.Name = "LB_Options_Bid"
        Me.LB_Options_Bid.Size = New System.Drawing.Size(40, 17)
        Me.LB_Options_Bid.TabIndex = 6
        Me.LB_Options_Bid.Visible = False
        '
        'LB_Options_Job_Details
        '
        Me.LB_Options_Job_Details.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options_Job_Details.ForeColor = System.Drawing.Color.Black
        Me.LB_Options_Job_Details.FormattingEnabled = True
        Me.LB_Options_Job_Details.Location = New System.Drawing.Point(3, 477)
        Me.LB_Options_Job_Details.Name = "LB_Options_Job_Details"
        Me.LB_Options_Job_Details.Size = New System.Drawing.Size(180, 17)
        Me.LB_Options_Job_Details.TabIndex = 2
        Me.LB_Options_Job_Details.Visible = False
        '
        'DGV_Results_U
        '
        Me.DGV_Results_U.AllowUserToAddRows = False
        Me.DGV_Results_U.AllowUserToDeleteRows = False
        Me.DGV_Results_U.AllowUserToResizeColumns = False
        Me.DGV_Results_U.AllowUserToResizeRows = False
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Results_U.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DGV_Results_U.AutoGenerateColumns = False
        Me.DGV_Results_U.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_U.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_U.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_Results_U.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_U.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_u, Me.Submitted, Me.tdp_bid, Me.tdp_submitted})
        Me.DGV_Results_U.DataSource = Me.Bindingsource_Tdp_U
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_U.DefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_Results_U.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_U.Location = New System.Drawing.Point(814, 0)
        Me.DGV_Results_U.MultiSelect = False
        Me.DGV_Results_U.Name = "DGV_Results_U"
        Me.DGV_Results_U.ReadOnly = True
        Me.DGV_Results_U.RowHeadersVisible = False
        Me.DGV_Results_U.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_U.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results_U.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_U.Size = New System.Drawing.Size(165, 474)
        Me.DGV_Results_U.TabIndex = 0
        '
        'joo_jobnum_u
        '
        Me.joo_jobnum_u.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_u.DefaultCellStyle = DataGridViewCellStyle5
        Me.joo_jobnum_u.HeaderText = "Job"
        Me.joo_jobnum_u.Name = "joo_jobnum_u"
        Me.joo_jobnum_u.ReadOnly = True
        Me.joo_jobnum_u.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_u.Width = 30
        '
        'Submitted
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Submitted.DefaultCellStyle = DataGridViewCellStyle9
        Me.Submitted.HeaderText = "Bid"
        Me.Submitted.Name = "Submitted"
        Me.Submitted.ReadOnly = True
        Me.Submitted.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Submitted.Width = 40
        '
        'tdp_bid
        '
        Me.tdp_bid.DataPropertyName = "tdp_bid"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "###,##0"
        Me.tdp_bid.DefaultCellStyle = DataGridViewCellStyle1
        Me.tdp_bid.HeaderText = "Bid value"
        Me.tdp_bid.Name = "tdp_bid"
        Me.tdp_bid.ReadOnly = True
        Me.tdp_bid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdp_bid.Width = 75
        '
        'tdp_submitted
        '
        Me.tdp_submitted.DataPropertyName = "tdp_submitted"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tdp_submitted.DefaultCellStyle = DataGridViewCellStyle2
        Me.tdp_submitted.HeaderText = "Bid"
        Me.tdp_submitted.Name = "tdp_submitted"
        Me.tdp_submitted.ReadOnly = True
        Me.tdp_submitted.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdp_submitted.Visible = False
        Me.tdp_submitted.Width = 30
        '
        'Dgv_Results_V
        '
        Me.Dgv_Results_V.AllowUserToAddRows = False
        Me.Dgv_Results_V.AllowUserToDeleteRows = False
        Me.Dgv_Results_V.AllowUserToResizeColumns = False
        Me.Dgv_Results_V.AllowUserToResizeRows = False
        Me.Dgv_Results_V.AutoGenerateColumns = False
        Me.Dgv_Results_V.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_V.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_V.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.Dgv_Results_V.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_V.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.joo_jobnum_v, Me.cou_name, Me.joo_type, Me.bimmodelused, Me.joo_sizedesc, Me.joo_approxval, Me.joo_dur, Me.joo_sectdesc, Me.cli_name, Me.joo_bimmodelused})
        Me.Dgv_Results_V.DataSource = Me.BindingSource_Tdp_V
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_V.DefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_Results_V.Enabled = False
        Me.Dgv_Results_V.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_V.Location = New System.Drawing.Point(3, 0)
        Me.Dgv_Results_V.MultiSelect = False
        Me.Dgv_Results_V.Name = "Dgv_Results_V"
        Me.Dgv_Results_V.ReadOnly = True
        Me.Dgv_Results_V.RowHeadersVisible = False
        Me.Dgv_Results_V.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_V.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_V.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_V.Size = New System.Drawing.Size(807, 474)
        Me.Dgv_Results_V.TabIndex = 9
        '
        'joo_jobnum_v
        '
        Me.joo_jobnum_v.DataPropertyName = "joo_jobnum"
        Me.joo_jobnum_v.HeaderText = "Job"
        Me.joo_jobnum_v.Name = "joo_jobnum_v"
        Me.joo_jobnum_v.ReadOnly = True
        Me.joo_jobnum_v.Width = 30
        '
        'cou_name
        '
        Me.cou_name.DataPropertyName = "cou_name"
        Me.cou_name.HeaderText = "Country"
        Me.cou_name.Name = "cou_name"
        Me.cou_name.ReadOnly = True
        Me.cou_name.Width = 150
        '
        'joo_type
        '
        Me.joo_type.DataPropertyName = "joo_type"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type.DefaultCellStyle = DataGridViewCellStyle13
        Me.joo_type.HeaderText = "Type"
        Me.joo_type.Name = "joo_type"
        Me.joo_type.ReadOnly = True
        Me.joo_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type.Width = 40
        '
        'bimmodelused
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.NullValue = Nothing
        Me.bimmodelused.DefaultCellStyle = DataGridViewCellStyle12
        Me.bimmodelused.HeaderText = "BIM"
        Me.bimmodelused.Name = "bimmodelused"
        Me.bimmodelused.ReadOnly = True
        Me.bimmodelused.Width = 40
        '
        'joo_sizedesc
        '
        Me.joo_sizedesc.DataPropertyName = "joo_sizedesc"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sizedesc.DefaultCellStyle = DataGridViewCellStyle4
        Me.joo_sizedesc.HeaderText = "Size"
        Me.joo_sizedesc.Name = "joo_sizedesc"
        Me.joo_sizedesc.ReadOnly = True
        Me.joo_sizedesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sizedesc.Width = 60
        '
        'joo_approxval
        '
        Me.joo_approxval.DataPropertyName = "joo_approxval"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "###,##0"
        Me.joo_approxval.DefaultCellStyle = DataGridViewCellStyle6
        Me.joo_approxval.HeaderText = "Approx value"
        Me.joo_approxval.Name = "joo_approxval"
        Me.joo_approxval.ReadOnly = True
        Me.joo_approxval.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_approxval.Width = 92
        '
        'joo_dur
        '
        Me.joo_dur.DataPropertyName = "joo_dur"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_dur.DefaultCellStyle = DataGridViewCellStyle7
        Me.joo_dur.HeaderText = "Duration"
        Me.joo_dur.Name = "joo_dur"
        Me.joo_dur.ReadOnly = True
        Me.joo_dur.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_dur.Width = 62
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'cli_name
        '
        Me.cli_name.DataPropertyName = "cli_name"
        Me.cli_name.HeaderText = "Client"
        Me.cli_name.Name = "cli_name"
        Me.cli_name.ReadOnly = True
        Me.cli_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name.Width = 190
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.Visible = False
        '
        'BindingSource_Tdp_V
        '
        Me.BindingSource_Tdp_V.AllowNew = False
        Me.BindingSource_Tdp_V.Sort = ""
        '
        'Pan_Restrictions
        '
        Me.Pan_Restrictions.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Pan_Restrictions.Controls.Add(Me.Label19)
        Me.Pan_Restrictions.Controls.Add(Me.lbl_timescapitalbase)
        Me.Pan_Restrictions.Controls.Add(Me.Label17)
        Me.Pan_Restrictions.Controls.Add(Me.Label16)
        Me.Pan_Restrictions.Controls.Add(Me.lbl_valueofworkcanbewon)
        Me.Pan_Restrictions.Controls.Add(Me.lbl_maxworkload)
        Me.Pan_Restrictions.Controls.Add(Me.lbl_finalcapbseval)
        Me.Pan_Restrictions.Controls.Add(Me.InitialForwardWorkloadValue)
        Me.Pan_Restrictions.Controls.Add(Me.Label15)
        Me.Pan_Restrictions.Controls.Add(Me.Label14)
        Me.Pan_Restrictions.Controls.Add(Me.Label13)
        Me.Pan_Restrictions.Controls.Add(Me.Label12)
        Me.Pan_Restrictions.Controls.Add(Me.Label11)
        Me.Pan_Restrictions.Controls.Add(Me.lbl_maxnumjobscanbewon)
        Me.Pan_Restrictions.Controls.Add(Me.Label10)
        Me.Pan_Restrictions.Controls.Add(Me.Label9)
        Me.Pan_Restrictions.Controls.Add(Me.lbltdg_maxnumongoingjobs)
        Me.Pan_Restrictions.Controls.Add(Me.Label7)
        Me.Pan_Restrictions.Controls.Add(Me.Label6)
        Me.Pan_Restrictions.Controls.Add(Me.lbltdg_initnumongoingjobs)
        Me.Pan_Restrictions.Controls.Add(Me.Label5)
        Me.Pan_Restrictions.Controls.Add(Me.Label4)
        Me.Pan_Restrictions.Controls.Add(Me.Label3)
        Me.Pan_Restrictions.Controls.Add(Me.Label8)
        Me.Pan_Restrictions.Location = New System.Drawing.Point(3, 27)
        Me.Pan_Restrictions.Name = "Pan_Restrictions"
        Me.Pan_Restrictions.Size = New System.Drawing.Size(985, 115)
        Me.Pan_Restrictions.TabIndex = 51
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(1006, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(151, 15)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "during bidding"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_timescapitalbase
        '
        Me.lbl_timescapitalbase.ForeColor = System.Drawing.Color.Black
        Me.lbl_timescapitalbase.Location = New System.Drawing.Point(1006, 88)
        Me.lbl_timescapitalbase.Name = "lbl_timescapitalbase"
        Me.lbl_timescapitalbase.Size = New System.Drawing.Size(151, 15)
        Me.lbl_timescapitalbase.TabIndex = 87
        Me.lbl_timescapitalbase.Text = "(xx x capital base)"
        Me.lbl_timescapitalbase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(1006, 67)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(151, 15)
        Me.Label17.TabIndex = 86
        Me.Label17.Text = "(financial screen)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(1006, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(151, 15)
        Me.Label16.TabIndex = 85
        Me.Label16.Text = "(job progression screen)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_valueofworkcanbewon
        '
        Me.lbl_valueofworkcanbewon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_valueofworkcanbewon.ForeColor = System.Drawing.Color.Black
        Me.lbl_valueofworkcanbewon.Location = New System.Drawing.Point(884, 92)
        Me.lbl_valueofworkcanbewon.Name = "lbl_valueofworkcanbewon"
        Me.lbl_valueofworkcanbewon.Size = New System.Drawing.Size(75, 15)
        Me.lbl_valueofworkcanbewon.TabIndex = 84
        Me.lbl_valueofworkcanbewon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_maxworkload
        '
        Me.lbl_maxworkload.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_maxworkload.ForeColor = System.Drawing.Color.Black
        Me.lbl_maxworkload.Location = New System.Drawing.Point(884, 72)
        Me.lbl_maxworkload.Name = "lbl_maxworkload"
        Me.lbl_maxworkload.Size = New System.Drawing.Size(75, 15)
        Me.lbl_maxworkload.TabIndex = 83
        Me.lbl_maxworkload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_finalcapbseval
        '
        Me.lbl_finalcapbseval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_finalcapbseval.ForeColor = System.Drawing.Color.Black
        Me.lbl_finalcapbseval.Location = New System.Drawing.Point(884, 52)
        Me.lbl_finalcapbseval.Name = "lbl_finalcapbseval"
        Me.lbl_finalcapbseval.Size = New System.Drawing.Size(75, 15)
        Me.lbl_finalcapbseval.TabIndex = 82
        Me.lbl_finalcapbseval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InitialForwardWorkloadValue
        '
        Me.InitialForwardWorkloadValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InitialForwardWorkloadValue.ForeColor = System.Drawing.Color.Black
        Me.InitialForwardWorkloadValue.Location = New System.Drawing.Point(884, 32)
        Me.InitialForwardWorkloadValue.Name = "InitialForwardWorkloadValue"
        Me.InitialForwardWorkloadValue.Size = New System.Drawing.Size(75, 15)
        Me.InitialForwardWorkloadValue.TabIndex = 81
        Me.InitialForwardWorkloadValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(524, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(354, 15)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "Hence, the value of work that can be won cannot exceed:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(524, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(354, 15)
        Me.Label14.TabIndex = 79
        Me.Label14.Text = "The current capital base can support forward workload of:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(524, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(354, 15)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "The current value of the capital base is:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(550, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(328, 15)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "The initial forward workload is:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(405, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 15)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "jobs during bidding"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_maxnumjobscanbewon
        '
        Me.lbl_maxnumjobscanbewon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_maxnumjobscanbewon.ForeColor = System.Drawing.Color.Black
        Me.lbl_maxnumjobscanbewon.Location = New System.Drawing.Point(369, 72)
        Me.lbl_maxnumjobscanbewon.Name = "lbl_maxnumjobscanbewon"
        Me.lbl_maxnumjobscanbewon.Size = New System.Drawing.Size(30, 15)
        Me.lbl_maxnumjobscanbewon.TabIndex = 75
        Me.lbl_maxnumjobscanbewon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(9, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(354, 15)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "Hence, the maximum number of jobs that can be won is:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(405, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 15)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "jobs"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltdg_maxnumongoingjobs
        '
        Me.lbltdg_maxnumongoingjobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltdg_maxnumongoingjobs.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_maxnumongoingjobs.Location = New System.Drawing.Point(369, 52)
        Me.lbltdg_maxnumongoingjobs.Name = "lbltdg_maxnumongoingjobs"
        Me.lbltdg_maxnumongoingjobs.Size = New System.Drawing.Size(30, 15)
        Me.lbltdg_maxnumongoingjobs.TabIndex = 72
        Me.lbltdg_maxnumongoingjobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(0, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(363, 15)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "The number of jobs in progress after bidding cannot exceed:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(405, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 15)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "(job progression screen)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltdg_initnumongoingjobs
        '
        Me.lbltdg_initnumongoingjobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltdg_initnumongoingjobs.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_initnumongoingjobs.Location = New System.Drawing.Point(369, 32)
        Me.lbltdg_initnumongoingjobs.Name = "lbltdg_initnumongoingjobs"
        Me.lbltdg_initnumongoingjobs.Size = New System.Drawing.Size(30, 15)
        Me.lbltdg_initnumongoingjobs.TabIndex = 69
        Me.lbltdg_initnumongoingjobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(354, 15)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "At the start of the period, the number of jobs in progress is:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(599, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(279, 15)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "AMOUNT OF WORK THAT CAN BE WON"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(84, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(279, 15)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = " NUMBER OF JOBS THAT CAN BE WON"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(985, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "PROCUREMENT RESTRICTIONS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EiFrmTemDecPro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 655)
        Me.Controls.Add(Me.Pan_Decisions)
        Me.Controls.Add(Me.Pan_Restrictions)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDecPro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Procurement Decisions"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Bindingsource_Tdp_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Decisions.ResumeLayout(False)
        CType(Me.DGV_Results_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results_V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tdp_V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Restrictions.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Change_Period As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Tdp_U As System.Windows.Forms.BindingSource
    Friend WithEvents Pan_Decisions As System.Windows.Forms.Panel
    Friend WithEvents Pan_Restrictions As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltdg_initnumongoingjobs As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbltdg_maxnumongoingjobs As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_maxnumjobscanbewon As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbl_timescapitalbase As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_valueofworkcanbewon As System.Windows.Forms.Label
    Friend WithEvents lbl_maxworkload As System.Windows.Forms.Label
    Friend WithEvents lbl_finalcapbseval As System.Windows.Forms.Label
    Friend WithEvents InitialForwardWorkloadValue As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results_V As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource_Tdp_V As System.Windows.Forms.BindingSource
    Friend WithEvents DGV_Results_U As System.Windows.Forms.DataGridView
    Friend WithEvents LB_Options_Job_Details As System.Windows.Forms.ListBox
    Friend WithEvents LB_Options_Bid As System.Windows.Forms.ListBox
    Friend WithEvents LB_Options_Set_Bid As System.Windows.Forms.ListBox
    Friend WithEvents LB_Options_Client_Details As System.Windows.Forms.ListBox
    Friend WithEvents Mnu_Key_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Ip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Ci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents joo_jobnum_v As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sizedesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_approxval As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_dur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents joo_jobnum_u As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitted As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdp_bid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdp_submitted As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
