<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDecFin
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDecFin))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Change_Period = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information_Ip = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Key_Information_Sph = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txttdg_divpaid = New System.Windows.Forms.TextBox()
        Me.lbl_divperequity = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txttdg_inccapbse = New System.Windows.Forms.TextBox()
        Me.txttdg_redcapbse = New System.Windows.Forms.TextBox()
        Me.lbl_inccapbselimit = New System.Windows.Forms.Label()
        Me.lbl_redcapbselimit = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Pan_Decisions = New System.Windows.Forms.Panel()
        Me.Btn_Add_Investment = New System.Windows.Forms.Button()
        Me.LB_Options = New System.Windows.Forms.ListBox()
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.tdi_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdi_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdi_initialvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdi_incinvest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdi_redinvest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdi_reqvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inv_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Tdi = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bindingsource_Tdg = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbltdg_initcashaccbal = New System.Windows.Forms.Label()
        Me.lbl_finalcashaccbal = New System.Windows.Forms.Label()
        Me.lbltdg_initcapbseval = New System.Windows.Forms.Label()
        Me.lbl_finalcapbseval = New System.Windows.Forms.Label()
        Me.lbltdg_initinvest = New System.Windows.Forms.Label()
        Me.lbl_finalinvest = New System.Windows.Forms.Label()
        Me.lbltdg_initcompvalue = New System.Windows.Forms.Label()
        Me.Pan_Olw = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_exceededoverdraftlimit = New System.Windows.Forms.Label()
        Me.lbl_finalcompvalue = New System.Windows.Forms.Label()
        Me.Pan_Asset_Base = New System.Windows.Forms.Panel()
        Me.lbl_currentoverdraftlimit = New System.Windows.Forms.Label()
        Me.Menu_Main.SuspendLayout()
        Me.Pan_Decisions.SuspendLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Olw.SuspendLayout()
        Me.Pan_Asset_Base.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Change_Period, Me.Mnu_Key_Information, Me.Mnu_Help})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(892, 24)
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
        Me.Mnu_Key_Information.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Key_Information_Ip, Me.Mnu_Key_Information_Sph})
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
        'Mnu_Key_Information_Sph
        '
        Me.Mnu_Key_Information_Sph.Name = "Mnu_Key_Information_Sph"
        Me.Mnu_Key_Information_Sph.Size = New System.Drawing.Size(192, 22)
        Me.Mnu_Key_Information_Sph.Text = "Share price history"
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
        Me.Label10.Location = New System.Drawing.Point(13, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(163, 22)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "DIVIDEND"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(10, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(174, 13)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "Amount to pay shareholders:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txttdg_divpaid
        '
        Me.txttdg_divpaid.Location = New System.Drawing.Point(190, 28)
        Me.txttdg_divpaid.Name = "txttdg_divpaid"
        Me.txttdg_divpaid.Size = New System.Drawing.Size(75, 21)
        Me.txttdg_divpaid.TabIndex = 0
        Me.txttdg_divpaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_divperequity
        '
        Me.lbl_divperequity.AutoSize = True
        Me.lbl_divperequity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_divperequity.ForeColor = System.Drawing.Color.Black
        Me.lbl_divperequity.Location = New System.Drawing.Point(271, 31)
        Me.lbl_divperequity.Name = "lbl_divperequity"
        Me.lbl_divperequity.Size = New System.Drawing.Size(204, 13)
        Me.lbl_divperequity.TabIndex = 55
        Me.lbl_divperequity.Text = "(##.#% of equity of #,###,###)"
        Me.lbl_divperequity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(13, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(163, 22)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "CAPITAL BASE"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(104, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 57
        Me.Label13.Text = "Increase by:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(112, 121)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 13)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "Reduce by:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txttdg_inccapbse
        '
        Me.txttdg_inccapbse.Location = New System.Drawing.Point(190, 87)
        Me.txttdg_inccapbse.Name = "txttdg_inccapbse"
        Me.txttdg_inccapbse.Size = New System.Drawing.Size(75, 21)
        Me.txttdg_inccapbse.TabIndex = 2
        Me.txttdg_inccapbse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttdg_redcapbse
        '
        Me.txttdg_redcapbse.Location = New System.Drawing.Point(190, 118)
        Me.txttdg_redcapbse.Name = "txttdg_redcapbse"
        Me.txttdg_redcapbse.Size = New System.Drawing.Size(75, 21)
        Me.txttdg_redcapbse.TabIndex = 4
        Me.txttdg_redcapbse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_inccapbselimit
        '
        Me.lbl_inccapbselimit.AutoSize = True
        Me.lbl_inccapbselimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_inccapbselimit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_inccapbselimit.Location = New System.Drawing.Point(271, 87)
        Me.lbl_inccapbselimit.Name = "lbl_inccapbselimit"
        Me.lbl_inccapbselimit.Size = New System.Drawing.Size(145, 13)
        Me.lbl_inccapbselimit.TabIndex = 59
        Me.lbl_inccapbselimit.Text = "(limited to #,###,###)"
        Me.lbl_inccapbselimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_redcapbselimit
        '
        Me.lbl_redcapbselimit.AutoSize = True
        Me.lbl_redcapbselimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_redcapbselimit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_redcapbselimit.Location = New System.Drawing.Point(271, 121)
        Me.lbl_redcapbselimit.Name = "lbl_redcapbselimit"
        Me.lbl_redcapbselimit.Size = New System.Drawing.Size(145, 13)
        Me.lbl_redcapbselimit.TabIndex = 60
        Me.lbl_redcapbselimit.Text = "(limited to #,###,###)"
        Me.lbl_redcapbselimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(13, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(163, 22)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "INVESTMENTS"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Decisions
        '
        Me.Pan_Decisions.Controls.Add(Me.Btn_Add_Investment)
        Me.Pan_Decisions.Controls.Add(Me.LB_Options)
        Me.Pan_Decisions.Controls.Add(Me.Dgv_Results)
        Me.Pan_Decisions.Controls.Add(Me.Label10)
        Me.Pan_Decisions.Controls.Add(Me.Label15)
        Me.Pan_Decisions.Controls.Add(Me.Label11)
        Me.Pan_Decisions.Controls.Add(Me.lbl_redcapbselimit)
        Me.Pan_Decisions.Controls.Add(Me.txttdg_divpaid)
        Me.Pan_Decisions.Controls.Add(Me.lbl_inccapbselimit)
        Me.Pan_Decisions.Controls.Add(Me.lbl_divperequity)
        Me.Pan_Decisions.Controls.Add(Me.txttdg_redcapbse)
        Me.Pan_Decisions.Controls.Add(Me.Label12)
        Me.Pan_Decisions.Controls.Add(Me.txttdg_inccapbse)
        Me.Pan_Decisions.Controls.Add(Me.Label13)
        Me.Pan_Decisions.Controls.Add(Me.Label14)
        Me.Pan_Decisions.Location = New System.Drawing.Point(33, 193)
        Me.Pan_Decisions.Name = "Pan_Decisions"
        Me.Pan_Decisions.Size = New System.Drawing.Size(846, 470)
        Me.Pan_Decisions.TabIndex = 62
        '
        'Btn_Add_Investment
        '
        Me.Btn_Add_Investment.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Add_Investment.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Add_Investment.Location = New System.Drawing.Point(190, 156)
        Me.Btn_Add_Investment.Name = "Btn_Add_Investment"
        Me.Btn_Add_Investment.Size = New System.Drawing.Size(148, 20)
        Me.Btn_Add_Investment.TabIndex = 6
        Me.Btn_Add_Investment.Text = "Add New Investment"
        Me.Btn_Add_Investment.UseVisualStyleBackColor = False
        '
        'LB_Options
        '
        Me.LB_Options.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Options.ForeColor = System.Drawing.Color.Black
        Me.LB_Options.FormattingEnabled = True
        Me.LB_Options.Location = New System.Drawing.Point(13, 428)
        Me.LB_Options.Name = "LB_Options"
        Me.LB_Options.Size = New System.Drawing.Size(500, 30)
        Me.LB_Options.TabIndex = 10
        Me.LB_Options.Visible = False
        '
        'Dgv_Results
        '
        Me.Dgv_Results.AllowUserToAddRows = False
        Me.Dgv_Results.AllowUserToDeleteRows = False
        Me.Dgv_Results.AllowUserToResizeColumns = False
        Me.Dgv_Results.AllowUserToResizeRows = False
        Me.Dgv_Results.AutoGenerateColumns = False
        Me.Dgv_Results.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Dgv_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tdi_name, Me.tdi_desc, Me.tdi_initialvalue, Me.tdi_incinvest, Me.tdi_redinvest, Me.tdi_reqvalue, Me.inv_num})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Tdi
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle12
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(13, 181)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(818, 238)
        Me.Dgv_Results.TabIndex = 8
        '
        'tdi_name
        '
        Me.tdi_name.DataPropertyName = "tdi_name"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.tdi_name.DefaultCellStyle = DataGridViewCellStyle13
        Me.tdi_name.HeaderText = "Name"
        Me.tdi_name.Name = "tdi_name"
        Me.tdi_name.ReadOnly = True
        Me.tdi_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdi_name.Width = 250
        '
        'tdi_desc
        '
        Me.tdi_desc.DataPropertyName = "tdi_desc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.tdi_desc.DefaultCellStyle = DataGridViewCellStyle14
        Me.tdi_desc.HeaderText = "Description"
        Me.tdi_desc.Name = "tdi_desc"
        Me.tdi_desc.ReadOnly = True
        Me.tdi_desc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdi_desc.Width = 250
        '
        'tdi_initialvalue
        '
        Me.tdi_initialvalue.DataPropertyName = "tdi_initialvalue"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Format = "###,##0"
        Me.tdi_initialvalue.DefaultCellStyle = DataGridViewCellStyle15
        Me.tdi_initialvalue.HeaderText = "Initial value"
        Me.tdi_initialvalue.Name = "tdi_initialvalue"
        Me.tdi_initialvalue.ReadOnly = True
        Me.tdi_initialvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdi_initialvalue.Width = 75
        '
        'tdi_incinvest
        '
        Me.tdi_incinvest.DataPropertyName = "tdi_incinvest"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdi_incinvest.DefaultCellStyle = DataGridViewCellStyle16
        Me.tdi_incinvest.HeaderText = "Increase by"
        Me.tdi_incinvest.Name = "tdi_incinvest"
        Me.tdi_incinvest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdi_incinvest.Width = 75
        '
        'tdi_redinvest
        '
        Me.tdi_redinvest.DataPropertyName = "tdi_redinvest"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tdi_redinvest.DefaultCellStyle = DataGridViewCellStyle17
        Me.tdi_redinvest.HeaderText = "Reduce by"
        Me.tdi_redinvest.Name = "tdi_redinvest"
        Me.tdi_redinvest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdi_redinvest.Width = 75
        '
        'tdi_reqvalue
        '
        Me.tdi_reqvalue.DataPropertyName = "tdi_reqvalue"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.Format = "###,##0"
        Me.tdi_reqvalue.DefaultCellStyle = DataGridViewCellStyle18
        Me.tdi_reqvalue.HeaderText = "Required value"
        Me.tdi_reqvalue.Name = "tdi_reqvalue"
        Me.tdi_reqvalue.ReadOnly = True
        Me.tdi_reqvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tdi_reqvalue.Width = 75
        '
        'inv_num
        '
        Me.inv_num.DataPropertyName = "inv_num"
        Me.inv_num.HeaderText = "Number"
        Me.inv_num.Name = "inv_num"
        Me.inv_num.ReadOnly = True
        Me.inv_num.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_num.Visible = False
        Me.inv_num.Width = 30
        '
        'Bindingsource_Tdi
        '
        Me.Bindingsource_Tdi.AllowNew = False
        Me.Bindingsource_Tdi.Sort = ""
        '
        'Bindingsource_Tdg
        '
        Me.Bindingsource_Tdg.AllowNew = False
        Me.Bindingsource_Tdg.Sort = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(734, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "ASSET BASE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(23, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Cash account:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(29, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Investments:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Company value:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(29, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Capital base:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(120, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 30)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Before decisions"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(217, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 30)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "After decisions"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltdg_initcashaccbal
        '
        Me.lbltdg_initcashaccbal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltdg_initcashaccbal.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_initcashaccbal.Location = New System.Drawing.Point(119, 58)
        Me.lbltdg_initcashaccbal.Name = "lbltdg_initcashaccbal"
        Me.lbltdg_initcashaccbal.Size = New System.Drawing.Size(75, 15)
        Me.lbltdg_initcashaccbal.TabIndex = 41
        Me.lbltdg_initcashaccbal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_finalcashaccbal
        '
        Me.lbl_finalcashaccbal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_finalcashaccbal.ForeColor = System.Drawing.Color.Black
        Me.lbl_finalcashaccbal.Location = New System.Drawing.Point(215, 58)
        Me.lbl_finalcashaccbal.Name = "lbl_finalcashaccbal"
        Me.lbl_finalcashaccbal.Size = New System.Drawing.Size(75, 15)
        Me.lbl_finalcashaccbal.TabIndex = 42
        Me.lbl_finalcashaccbal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltdg_initcapbseval
        '
        Me.lbltdg_initcapbseval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltdg_initcapbseval.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_initcapbseval.Location = New System.Drawing.Point(119, 77)
        Me.lbltdg_initcapbseval.Name = "lbltdg_initcapbseval"
        Me.lbltdg_initcapbseval.Size = New System.Drawing.Size(75, 15)
        Me.lbltdg_initcapbseval.TabIndex = 43
        Me.lbltdg_initcapbseval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_finalcapbseval
        '
        Me.lbl_finalcapbseval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_finalcapbseval.ForeColor = System.Drawing.Color.Black
        Me.lbl_finalcapbseval.Location = New System.Drawing.Point(215, 77)
        Me.lbl_finalcapbseval.Name = "lbl_finalcapbseval"
        Me.lbl_finalcapbseval.Size = New System.Drawing.Size(75, 15)
        Me.lbl_finalcapbseval.TabIndex = 44
        Me.lbl_finalcapbseval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltdg_initinvest
        '
        Me.lbltdg_initinvest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltdg_initinvest.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_initinvest.Location = New System.Drawing.Point(119, 96)
        Me.lbltdg_initinvest.Name = "lbltdg_initinvest"
        Me.lbltdg_initinvest.Size = New System.Drawing.Size(75, 15)
        Me.lbltdg_initinvest.TabIndex = 45
        Me.lbltdg_initinvest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_finalinvest
        '
        Me.lbl_finalinvest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_finalinvest.ForeColor = System.Drawing.Color.Black
        Me.lbl_finalinvest.Location = New System.Drawing.Point(215, 96)
        Me.lbl_finalinvest.Name = "lbl_finalinvest"
        Me.lbl_finalinvest.Size = New System.Drawing.Size(75, 15)
        Me.lbl_finalinvest.TabIndex = 46
        Me.lbl_finalinvest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltdg_initcompvalue
        '
        Me.lbltdg_initcompvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltdg_initcompvalue.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_initcompvalue.Location = New System.Drawing.Point(119, 115)
        Me.lbltdg_initcompvalue.Name = "lbltdg_initcompvalue"
        Me.lbltdg_initcompvalue.Size = New System.Drawing.Size(75, 15)
        Me.lbltdg_initcompvalue.TabIndex = 47
        Me.lbltdg_initcompvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Olw
        '
        Me.Pan_Olw.Controls.Add(Me.lbl_exceededoverdraftlimit)
        Me.Pan_Olw.Controls.Add(Me.Label7)
        Me.Pan_Olw.Location = New System.Drawing.Point(302, 58)
        Me.Pan_Olw.Name = "Pan_Olw"
        Me.Pan_Olw.Size = New System.Drawing.Size(397, 23)
        Me.Pan_Olw.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "WARNING!"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_exceededoverdraftlimit
        '
        Me.lbl_exceededoverdraftlimit.AutoSize = True
        Me.lbl_exceededoverdraftlimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_exceededoverdraftlimit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_exceededoverdraftlimit.Location = New System.Drawing.Point(82, 0)
        Me.lbl_exceededoverdraftlimit.Name = "lbl_exceededoverdraftlimit"
        Me.lbl_exceededoverdraftlimit.Size = New System.Drawing.Size(299, 13)
        Me.lbl_exceededoverdraftlimit.TabIndex = 52
        Me.lbl_exceededoverdraftlimit.Text = "Cash account exceeded overdraft limit of XXX,XXX"
        Me.lbl_exceededoverdraftlimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_finalcompvalue
        '
        Me.lbl_finalcompvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_finalcompvalue.ForeColor = System.Drawing.Color.Black
        Me.lbl_finalcompvalue.Location = New System.Drawing.Point(215, 115)
        Me.lbl_finalcompvalue.Name = "lbl_finalcompvalue"
        Me.lbl_finalcompvalue.Size = New System.Drawing.Size(75, 15)
        Me.lbl_finalcompvalue.TabIndex = 48
        Me.lbl_finalcompvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Asset_Base
        '
        Me.Pan_Asset_Base.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Pan_Asset_Base.Controls.Add(Me.Pan_Olw)
        Me.Pan_Asset_Base.Controls.Add(Me.lbl_currentoverdraftlimit)
        Me.Pan_Asset_Base.Controls.Add(Me.lbl_finalcompvalue)
        Me.Pan_Asset_Base.Controls.Add(Me.lbltdg_initcompvalue)
        Me.Pan_Asset_Base.Controls.Add(Me.lbl_finalinvest)
        Me.Pan_Asset_Base.Controls.Add(Me.lbltdg_initinvest)
        Me.Pan_Asset_Base.Controls.Add(Me.lbl_finalcapbseval)
        Me.Pan_Asset_Base.Controls.Add(Me.lbltdg_initcapbseval)
        Me.Pan_Asset_Base.Controls.Add(Me.lbl_finalcashaccbal)
        Me.Pan_Asset_Base.Controls.Add(Me.lbltdg_initcashaccbal)
        Me.Pan_Asset_Base.Controls.Add(Me.Label6)
        Me.Pan_Asset_Base.Controls.Add(Me.Label5)
        Me.Pan_Asset_Base.Controls.Add(Me.Label4)
        Me.Pan_Asset_Base.Controls.Add(Me.Label3)
        Me.Pan_Asset_Base.Controls.Add(Me.Label1)
        Me.Pan_Asset_Base.Controls.Add(Me.Label2)
        Me.Pan_Asset_Base.Controls.Add(Me.Label8)
        Me.Pan_Asset_Base.Location = New System.Drawing.Point(5, 36)
        Me.Pan_Asset_Base.Name = "Pan_Asset_Base"
        Me.Pan_Asset_Base.Size = New System.Drawing.Size(734, 144)
        Me.Pan_Asset_Base.TabIndex = 50
        '
        'lbl_currentoverdraftlimit
        '
        Me.lbl_currentoverdraftlimit.AutoSize = True
        Me.lbl_currentoverdraftlimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_currentoverdraftlimit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_currentoverdraftlimit.Location = New System.Drawing.Point(299, 59)
        Me.lbl_currentoverdraftlimit.Name = "lbl_currentoverdraftlimit"
        Me.lbl_currentoverdraftlimit.Size = New System.Drawing.Size(256, 13)
        Me.lbl_currentoverdraftlimit.TabIndex = 54
        Me.lbl_currentoverdraftlimit.Text = "(The current overdraft limit is #,###,###)"
        Me.lbl_currentoverdraftlimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EiFrmTemDecFin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(892, 673)
        Me.Controls.Add(Me.Pan_Decisions)
        Me.Controls.Add(Me.Pan_Asset_Base)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDecFin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Financial Decisions"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Pan_Decisions.ResumeLayout(False)
        Me.Pan_Decisions.PerformLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Olw.ResumeLayout(False)
        Me.Pan_Olw.PerformLayout()
        Me.Pan_Asset_Base.ResumeLayout(False)
        Me.Pan_Asset_Base.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Change_Period As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Tdi As System.Windows.Forms.BindingSource
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txttdg_divpaid As System.Windows.Forms.TextBox
    Friend WithEvents lbl_divperequity As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txttdg_inccapbse As System.Windows.Forms.TextBox
    Friend WithEvents txttdg_redcapbse As System.Windows.Forms.TextBox
    Friend WithEvents lbl_inccapbselimit As System.Windows.Forms.Label
    Friend WithEvents lbl_redcapbselimit As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Pan_Decisions As System.Windows.Forms.Panel
    Friend WithEvents LB_Options As System.Windows.Forms.ListBox
    Friend WithEvents Btn_Add_Investment As System.Windows.Forms.Button
    Friend WithEvents Bindingsource_Tdg As System.Windows.Forms.BindingSource
    Friend WithEvents Mnu_Key_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Ip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Key_Information_Sph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tdi_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdi_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdi_initialvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdi_incinvest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdi_redinvest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdi_reqvalue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbltdg_initcashaccbal As System.Windows.Forms.Label
    Friend WithEvents lbl_finalcashaccbal As System.Windows.Forms.Label
    Friend WithEvents lbltdg_initcapbseval As System.Windows.Forms.Label
    Friend WithEvents lbl_finalcapbseval As System.Windows.Forms.Label
    Friend WithEvents lbltdg_initinvest As System.Windows.Forms.Label
    Friend WithEvents lbl_finalinvest As System.Windows.Forms.Label
    Friend WithEvents lbltdg_initcompvalue As System.Windows.Forms.Label
    Friend WithEvents Pan_Olw As System.Windows.Forms.Panel
    Friend WithEvents lbl_exceededoverdraftlimit As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_finalcompvalue As System.Windows.Forms.Label
    Friend WithEvents Pan_Asset_Base As Panel
    Friend WithEvents lbl_currentoverdraftlimit As Label
End Class
