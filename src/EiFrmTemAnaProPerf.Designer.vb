<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaProPerf
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaProPerf))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Management_Consultant_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bindingsource_Joob = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource_Tji = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bindingsource_Tdg = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_rb = New System.Windows.Forms.Label()
        Me.lbl_choice_pb = New System.Windows.Forms.Label()
        Me.Pan_Pb = New System.Windows.Forms.Panel()
        Me.LB_Pb = New System.Windows.Forms.ListBox()
        Me.Btn_Tender_Report = New System.Windows.Forms.Button()
        Me.Dgv_Pb = New System.Windows.Forms.DataGridView()
        Me.bidding_period = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cli_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_bid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.procsuccessful = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_proccomment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_cumulwrkloadafterproc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tji_procsuccessful = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pan_Restrictions = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_timescapitalbase = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_valueofworkcanbewon = New System.Windows.Forms.Label()
        Me.lbl_maxworkload = New System.Windows.Forms.Label()
        Me.lbl_finalcapbseval = New System.Windows.Forms.Label()
        Me.lbltdg_initfwdwrk = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_maxnumjobscanbewon = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbltdg_maxnumongoingjobs = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbltdg_initnumongoingjobs = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cmb_Filter_Period = New System.Windows.Forms.ComboBox()
        Me.lbl_sector_ai = New System.Windows.Forms.Label()
        Me.Pan_Rb = New System.Windows.Forms.Panel()
        Me.Cmb_Filter_Client = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Sector = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Country = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Job = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Bidding_Period = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Company = New System.Windows.Forms.ComboBox()
        Me.DGV_Rb = New System.Windows.Forms.DataGridView()
        Me.cd_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_rb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joob_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum_rb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_name_rb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sizedesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc_rb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cli_name_rb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joob_markup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joob_bid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Menu_Main.SuspendLayout()
        CType(Me.Bindingsource_Joob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Tji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tdg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Pb.SuspendLayout()
        CType(Me.Dgv_Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Restrictions.SuspendLayout()
        Me.Pan_Rb.SuspendLayout()
        CType(Me.DGV_Rb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Management_Consultant_Report})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "Main Menu"
        '
        'Mnu_Management_Consultant_Report
        '
        Me.Mnu_Management_Consultant_Report.Name = "Mnu_Management_Consultant_Report"
        Me.Mnu_Management_Consultant_Report.Size = New System.Drawing.Size(193, 20)
        Me.Mnu_Management_Consultant_Report.Text = "Management consultant report"
        '
        'Bindingsource_Joob
        '
        Me.Bindingsource_Joob.AllowNew = False
        Me.Bindingsource_Joob.Sort = ""
        '
        'BindingSource_Tji
        '
        Me.BindingSource_Tji.AllowNew = False
        Me.BindingSource_Tji.Sort = ""
        '
        'Bindingsource_Tdg
        '
        Me.Bindingsource_Tdg.AllowNew = False
        Me.Bindingsource_Tdg.Sort = ""
        '
        'lbl_choice_rb
        '
        Me.lbl_choice_rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_rb.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_rb.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_rb.Location = New System.Drawing.Point(200, 30)
        Me.lbl_choice_rb.Name = "lbl_choice_rb"
        Me.lbl_choice_rb.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_rb.TabIndex = 2
        Me.lbl_choice_rb.Text = "RIVAL BIDS"
        Me.lbl_choice_rb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_rb.UseMnemonic = False
        '
        'lbl_choice_pb
        '
        Me.lbl_choice_pb.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_pb.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_pb.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_pb.Location = New System.Drawing.Point(5, 30)
        Me.lbl_choice_pb.Name = "lbl_choice_pb"
        Me.lbl_choice_pb.Size = New System.Drawing.Size(187, 18)
        Me.lbl_choice_pb.TabIndex = 0
        Me.lbl_choice_pb.Text = "PREVIOUS BIDS"
        Me.lbl_choice_pb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_pb.UseMnemonic = False
        '
        'Pan_Pb
        '
        Me.Pan_Pb.Controls.Add(Me.LB_Pb)
        Me.Pan_Pb.Controls.Add(Me.Btn_Tender_Report)
        Me.Pan_Pb.Controls.Add(Me.Dgv_Pb)
        Me.Pan_Pb.Controls.Add(Me.Pan_Restrictions)
        Me.Pan_Pb.Controls.Add(Me.Cmb_Filter_Period)
        Me.Pan_Pb.Controls.Add(Me.lbl_sector_ai)
        Me.Pan_Pb.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Pb.Name = "Pan_Pb"
        Me.Pan_Pb.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Pb.TabIndex = 148
        '
        'LB_Pb
        '
        Me.LB_Pb.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.LB_Pb.ForeColor = System.Drawing.Color.Black
        Me.LB_Pb.FormattingEnabled = True
        Me.LB_Pb.Location = New System.Drawing.Point(0, 583)
        Me.LB_Pb.Name = "LB_Pb"
        Me.LB_Pb.Size = New System.Drawing.Size(207, 30)
        Me.LB_Pb.TabIndex = 10
        Me.LB_Pb.Visible = False
        '
        'Btn_Tender_Report
        '
        Me.Btn_Tender_Report.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Tender_Report.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Tender_Report.Location = New System.Drawing.Point(52, 122)
        Me.Btn_Tender_Report.Name = "Btn_Tender_Report"
        Me.Btn_Tender_Report.Size = New System.Drawing.Size(132, 20)
        Me.Btn_Tender_Report.TabIndex = 6
        Me.Btn_Tender_Report.Text = "Full Tender Report"
        Me.Btn_Tender_Report.UseMnemonic = False
        Me.Btn_Tender_Report.UseVisualStyleBackColor = False
        '
        'Dgv_Pb
        '
        Me.Dgv_Pb.AllowUserToAddRows = False
        Me.Dgv_Pb.AllowUserToDeleteRows = False
        Me.Dgv_Pb.AllowUserToResizeColumns = False
        Me.Dgv_Pb.AllowUserToResizeRows = False
        Me.Dgv_Pb.AutoGenerateColumns = False
        Me.Dgv_Pb.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Pb.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Pb.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Pb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Pb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bidding_period, Me.joo_jobnum, Me.cou_id, Me.joo_type, Me.bimmodelused, Me.joo_sectdesc, Me.cli_name, Me.tji_bid, Me.procsuccessful, Me.tji_proccomment, Me.tji_cumulwrkloadafterproc, Me.joo_bimmodelused, Me.tji_procsuccessful})
        Me.Dgv_Pb.DataSource = Me.BindingSource_Tji
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Pb.DefaultCellStyle = DataGridViewCellStyle9
        Me.Dgv_Pb.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Pb.Location = New System.Drawing.Point(0, 148)
        Me.Dgv_Pb.MultiSelect = False
        Me.Dgv_Pb.Name = "Dgv_Pb"
        Me.Dgv_Pb.ReadOnly = True
        Me.Dgv_Pb.RowHeadersVisible = False
        Me.Dgv_Pb.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Pb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Pb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Pb.Size = New System.Drawing.Size(982, 430)
        Me.Dgv_Pb.TabIndex = 8
        '
        'bidding_period
        '
        Me.bidding_period.DataPropertyName = "bidding_period"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.bidding_period.DefaultCellStyle = DataGridViewCellStyle10
        Me.bidding_period.HeaderText = "Per"
        Me.bidding_period.Name = "bidding_period"
        Me.bidding_period.ReadOnly = True
        Me.bidding_period.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.bidding_period.Width = 35
        '
        'joo_jobnum
        '
        Me.joo_jobnum.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum.DefaultCellStyle = DataGridViewCellStyle11
        Me.joo_jobnum.HeaderText = "Job"
        Me.joo_jobnum.Name = "joo_jobnum"
        Me.joo_jobnum.ReadOnly = True
        Me.joo_jobnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum.Width = 30
        '
        'cou_id
        '
        Me.cou_id.DataPropertyName = "cou_id"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id.DefaultCellStyle = DataGridViewCellStyle12
        Me.cou_id.HeaderText = "In"
        Me.cou_id.Name = "cou_id"
        Me.cou_id.ReadOnly = True
        Me.cou_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id.Width = 35
        '
        'joo_type
        '
        Me.joo_type.DataPropertyName = "joo_type"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type.DefaultCellStyle = DataGridViewCellStyle2
        Me.joo_type.HeaderText = "Type"
        Me.joo_type.Name = "joo_type"
        Me.joo_type.ReadOnly = True
        Me.joo_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type.Width = 40
        '
        'bimmodelused
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.bimmodelused.DefaultCellStyle = DataGridViewCellStyle3
        Me.bimmodelused.HeaderText = "BIM"
        Me.bimmodelused.Name = "bimmodelused"
        Me.bimmodelused.ReadOnly = True
        Me.bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.bimmodelused.Width = 35
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle4
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'cli_name
        '
        Me.cli_name.DataPropertyName = "cli_name"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name.DefaultCellStyle = DataGridViewCellStyle5
        Me.cli_name.HeaderText = "Client"
        Me.cli_name.Name = "cli_name"
        Me.cli_name.ReadOnly = True
        Me.cli_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name.Width = 190
        '
        'tji_bid
        '
        Me.tji_bid.DataPropertyName = "tji_bid"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "###,##0"
        Me.tji_bid.DefaultCellStyle = DataGridViewCellStyle13
        Me.tji_bid.HeaderText = "Bid submitted"
        Me.tji_bid.Name = "tji_bid"
        Me.tji_bid.ReadOnly = True
        Me.tji_bid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_bid.Width = 75
        '
        'procsuccessful
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.procsuccessful.DefaultCellStyle = DataGridViewCellStyle14
        Me.procsuccessful.HeaderText = "Won"
        Me.procsuccessful.Name = "procsuccessful"
        Me.procsuccessful.ReadOnly = True
        Me.procsuccessful.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.procsuccessful.Width = 35
        '
        'tji_proccomment
        '
        Me.tji_proccomment.DataPropertyName = "tji_proccomment"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tji_proccomment.DefaultCellStyle = DataGridViewCellStyle15
        Me.tji_proccomment.HeaderText = "Comment"
        Me.tji_proccomment.Name = "tji_proccomment"
        Me.tji_proccomment.ReadOnly = True
        Me.tji_proccomment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_proccomment.Width = 270
        '
        'tji_cumulwrkloadafterproc
        '
        Me.tji_cumulwrkloadafterproc.DataPropertyName = "tji_cumulwrkloadafterproc"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "###,##0"
        Me.tji_cumulwrkloadafterproc.DefaultCellStyle = DataGridViewCellStyle16
        Me.tji_cumulwrkloadafterproc.HeaderText = "Cumulative forward workload"
        Me.tji_cumulwrkloadafterproc.Name = "tji_cumulwrkloadafterproc"
        Me.tji_cumulwrkloadafterproc.ReadOnly = True
        Me.tji_cumulwrkloadafterproc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_cumulwrkloadafterproc.Width = 80
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused.DefaultCellStyle = DataGridViewCellStyle17
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused.Visible = False
        Me.joo_bimmodelused.Width = 35
        '
        'tji_procsuccessful
        '
        Me.tji_procsuccessful.DataPropertyName = "tji_procsuccessful"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tji_procsuccessful.DefaultCellStyle = DataGridViewCellStyle18
        Me.tji_procsuccessful.HeaderText = "Won"
        Me.tji_procsuccessful.Name = "tji_procsuccessful"
        Me.tji_procsuccessful.ReadOnly = True
        Me.tji_procsuccessful.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tji_procsuccessful.Visible = False
        Me.tji_procsuccessful.Width = 35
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
        Me.Pan_Restrictions.Controls.Add(Me.lbltdg_initfwdwrk)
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
        Me.Pan_Restrictions.Location = New System.Drawing.Point(0, 1)
        Me.Pan_Restrictions.Name = "Pan_Restrictions"
        Me.Pan_Restrictions.Size = New System.Drawing.Size(985, 115)
        Me.Pan_Restrictions.TabIndex = 298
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
        Me.lbl_valueofworkcanbewon.Location = New System.Drawing.Point(897, 92)
        Me.lbl_valueofworkcanbewon.Name = "lbl_valueofworkcanbewon"
        Me.lbl_valueofworkcanbewon.Size = New System.Drawing.Size(75, 15)
        Me.lbl_valueofworkcanbewon.TabIndex = 84
        Me.lbl_valueofworkcanbewon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_maxworkload
        '
        Me.lbl_maxworkload.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_maxworkload.ForeColor = System.Drawing.Color.Black
        Me.lbl_maxworkload.Location = New System.Drawing.Point(897, 72)
        Me.lbl_maxworkload.Name = "lbl_maxworkload"
        Me.lbl_maxworkload.Size = New System.Drawing.Size(75, 15)
        Me.lbl_maxworkload.TabIndex = 83
        Me.lbl_maxworkload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_finalcapbseval
        '
        Me.lbl_finalcapbseval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_finalcapbseval.ForeColor = System.Drawing.Color.Black
        Me.lbl_finalcapbseval.Location = New System.Drawing.Point(897, 52)
        Me.lbl_finalcapbseval.Name = "lbl_finalcapbseval"
        Me.lbl_finalcapbseval.Size = New System.Drawing.Size(75, 15)
        Me.lbl_finalcapbseval.TabIndex = 82
        Me.lbl_finalcapbseval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltdg_initfwdwrk
        '
        Me.lbltdg_initfwdwrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltdg_initfwdwrk.ForeColor = System.Drawing.Color.Black
        Me.lbltdg_initfwdwrk.Location = New System.Drawing.Point(897, 32)
        Me.lbltdg_initfwdwrk.Name = "lbltdg_initfwdwrk"
        Me.lbltdg_initfwdwrk.Size = New System.Drawing.Size(75, 15)
        Me.lbltdg_initfwdwrk.TabIndex = 81
        Me.lbltdg_initfwdwrk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(537, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(354, 15)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "Hence, the value of work that can be won cannot exceed:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(537, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(354, 15)
        Me.Label14.TabIndex = 79
        Me.Label14.Text = "The current capital base can support forward workload of:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(537, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(354, 15)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "The current value of the capital base is:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(563, 32)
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
        Me.Label4.Location = New System.Drawing.Point(612, 16)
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
        'Cmb_Filter_Period
        '
        Me.Cmb_Filter_Period.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Period.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Period.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Period.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Period.FormattingEnabled = True
        Me.Cmb_Filter_Period.Location = New System.Drawing.Point(0, 121)
        Me.Cmb_Filter_Period.Name = "Cmb_Filter_Period"
        Me.Cmb_Filter_Period.Size = New System.Drawing.Size(36, 21)
        Me.Cmb_Filter_Period.TabIndex = 4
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
        'Pan_Rb
        '
        Me.Pan_Rb.Controls.Add(Me.Cmb_Filter_Client)
        Me.Pan_Rb.Controls.Add(Me.Cmb_Filter_Sector)
        Me.Pan_Rb.Controls.Add(Me.Cmb_Filter_Country)
        Me.Pan_Rb.Controls.Add(Me.Cmb_Filter_Job)
        Me.Pan_Rb.Controls.Add(Me.Cmb_Filter_Bidding_Period)
        Me.Pan_Rb.Controls.Add(Me.Cmb_Filter_Company)
        Me.Pan_Rb.Controls.Add(Me.DGV_Rb)
        Me.Pan_Rb.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Rb.Name = "Pan_Rb"
        Me.Pan_Rb.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Rb.TabIndex = 149
        '
        'Cmb_Filter_Client
        '
        Me.Cmb_Filter_Client.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Client.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Client.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Client.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Client.FormattingEnabled = True
        Me.Cmb_Filter_Client.Location = New System.Drawing.Point(650, 2)
        Me.Cmb_Filter_Client.Name = "Cmb_Filter_Client"
        Me.Cmb_Filter_Client.Size = New System.Drawing.Size(190, 21)
        Me.Cmb_Filter_Client.TabIndex = 40
        '
        'Cmb_Filter_Sector
        '
        Me.Cmb_Filter_Sector.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Sector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Sector.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Sector.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Sector.FormattingEnabled = True
        Me.Cmb_Filter_Sector.Location = New System.Drawing.Point(508, 2)
        Me.Cmb_Filter_Sector.Name = "Cmb_Filter_Sector"
        Me.Cmb_Filter_Sector.Size = New System.Drawing.Size(140, 21)
        Me.Cmb_Filter_Sector.TabIndex = 38
        '
        'Cmb_Filter_Country
        '
        Me.Cmb_Filter_Country.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Country.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Country.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Country.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Country.FormattingEnabled = True
        Me.Cmb_Filter_Country.Location = New System.Drawing.Point(322, 2)
        Me.Cmb_Filter_Country.Name = "Cmb_Filter_Country"
        Me.Cmb_Filter_Country.Size = New System.Drawing.Size(129, 21)
        Me.Cmb_Filter_Country.TabIndex = 36
        '
        'Cmb_Filter_Job
        '
        Me.Cmb_Filter_Job.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Job.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Job.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Job.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Job.FormattingEnabled = True
        Me.Cmb_Filter_Job.Location = New System.Drawing.Point(271, 2)
        Me.Cmb_Filter_Job.Name = "Cmb_Filter_Job"
        Me.Cmb_Filter_Job.Size = New System.Drawing.Size(50, 21)
        Me.Cmb_Filter_Job.TabIndex = 34
        '
        'Cmb_Filter_Bidding_Period
        '
        Me.Cmb_Filter_Bidding_Period.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Bidding_Period.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Bidding_Period.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Bidding_Period.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Bidding_Period.FormattingEnabled = True
        Me.Cmb_Filter_Bidding_Period.Location = New System.Drawing.Point(218, 2)
        Me.Cmb_Filter_Bidding_Period.Name = "Cmb_Filter_Bidding_Period"
        Me.Cmb_Filter_Bidding_Period.Size = New System.Drawing.Size(51, 21)
        Me.Cmb_Filter_Bidding_Period.TabIndex = 32
        '
        'Cmb_Filter_Company
        '
        Me.Cmb_Filter_Company.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Company.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Company.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Company.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Company.FormattingEnabled = True
        Me.Cmb_Filter_Company.Location = New System.Drawing.Point(4, 2)
        Me.Cmb_Filter_Company.Name = "Cmb_Filter_Company"
        Me.Cmb_Filter_Company.Size = New System.Drawing.Size(176, 21)
        Me.Cmb_Filter_Company.TabIndex = 30
        '
        'DGV_Rb
        '
        Me.DGV_Rb.AllowUserToAddRows = False
        Me.DGV_Rb.AllowUserToDeleteRows = False
        Me.DGV_Rb.AllowUserToResizeColumns = False
        Me.DGV_Rb.AllowUserToResizeRows = False
        Me.DGV_Rb.AutoGenerateColumns = False
        Me.DGV_Rb.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Rb.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Rb.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_Rb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Rb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cd_name, Me.cou_id_rb, Me.joob_per, Me.joo_jobnum_rb, Me.cou_name_rb, Me.joo_sizedesc, Me.joo_sectdesc_rb, Me.cli_name_rb, Me.joob_markup, Me.joob_bid})
        Me.DGV_Rb.DataSource = Me.Bindingsource_Joob
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Rb.DefaultCellStyle = DataGridViewCellStyle19
        Me.DGV_Rb.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Rb.Location = New System.Drawing.Point(4, 25)
        Me.DGV_Rb.MultiSelect = False
        Me.DGV_Rb.Name = "DGV_Rb"
        Me.DGV_Rb.ReadOnly = True
        Me.DGV_Rb.RowHeadersVisible = False
        Me.DGV_Rb.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Rb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Rb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Rb.Size = New System.Drawing.Size(977, 584)
        Me.DGV_Rb.TabIndex = 42
        '
        'cd_name
        '
        Me.cd_name.DataPropertyName = "cd_name"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cd_name.DefaultCellStyle = DataGridViewCellStyle7
        Me.cd_name.HeaderText = "Company"
        Me.cd_name.Name = "cd_name"
        Me.cd_name.ReadOnly = True
        Me.cd_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cd_name.Width = 175
        '
        'cou_id_rb
        '
        Me.cou_id_rb.DataPropertyName = "cou_id"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_rb.DefaultCellStyle = DataGridViewCellStyle8
        Me.cou_id_rb.HeaderText = "Base"
        Me.cou_id_rb.Name = "cou_id_rb"
        Me.cou_id_rb.ReadOnly = True
        Me.cou_id_rb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_rb.Width = 40
        '
        'joob_per
        '
        Me.joob_per.DataPropertyName = "joob_per"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joob_per.DefaultCellStyle = DataGridViewCellStyle20
        Me.joob_per.HeaderText = "Bidding period"
        Me.joob_per.Name = "joob_per"
        Me.joob_per.ReadOnly = True
        Me.joob_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joob_per.Width = 50
        '
        'joo_jobnum_rb
        '
        Me.joo_jobnum_rb.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_rb.DefaultCellStyle = DataGridViewCellStyle21
        Me.joo_jobnum_rb.HeaderText = "Job"
        Me.joo_jobnum_rb.Name = "joo_jobnum_rb"
        Me.joo_jobnum_rb.ReadOnly = True
        Me.joo_jobnum_rb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_rb.Width = 50
        '
        'cou_name_rb
        '
        Me.cou_name_rb.DataPropertyName = "cou_name"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name_rb.DefaultCellStyle = DataGridViewCellStyle22
        Me.cou_name_rb.HeaderText = "Country"
        Me.cou_name_rb.Name = "cou_name_rb"
        Me.cou_name_rb.ReadOnly = True
        Me.cou_name_rb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name_rb.Width = 130
        '
        'joo_sizedesc
        '
        Me.joo_sizedesc.DataPropertyName = "joo_sizedesc"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sizedesc.DefaultCellStyle = DataGridViewCellStyle23
        Me.joo_sizedesc.HeaderText = "Size"
        Me.joo_sizedesc.Name = "joo_sizedesc"
        Me.joo_sizedesc.ReadOnly = True
        Me.joo_sizedesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sizedesc.Width = 60
        '
        'joo_sectdesc_rb
        '
        Me.joo_sectdesc_rb.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc_rb.DefaultCellStyle = DataGridViewCellStyle24
        Me.joo_sectdesc_rb.HeaderText = "Sector"
        Me.joo_sectdesc_rb.Name = "joo_sectdesc_rb"
        Me.joo_sectdesc_rb.ReadOnly = True
        Me.joo_sectdesc_rb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc_rb.Width = 140
        '
        'cli_name_rb
        '
        Me.cli_name_rb.DataPropertyName = "cli_name"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name_rb.DefaultCellStyle = DataGridViewCellStyle25
        Me.cli_name_rb.HeaderText = "Client"
        Me.cli_name_rb.Name = "cli_name_rb"
        Me.cli_name_rb.ReadOnly = True
        Me.cli_name_rb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name_rb.Width = 190
        '
        'joob_markup
        '
        Me.joob_markup.DataPropertyName = "joob_markup"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "##0.0 \%"
        Me.joob_markup.DefaultCellStyle = DataGridViewCellStyle26
        Me.joob_markup.HeaderText = "Markup"
        Me.joob_markup.Name = "joob_markup"
        Me.joob_markup.ReadOnly = True
        Me.joob_markup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joob_markup.Width = 52
        '
        'joob_bid
        '
        Me.joob_bid.DataPropertyName = "joob_bid"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "###,##0"
        Me.joob_bid.DefaultCellStyle = DataGridViewCellStyle27
        Me.joob_bid.HeaderText = "Bid submitted"
        Me.joob_bid.Name = "joob_bid"
        Me.joob_bid.ReadOnly = True
        Me.joob_bid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joob_bid.Width = 73
        '
        'EiFrmTemAnaProPerf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_choice_rb)
        Me.Controls.Add(Me.lbl_choice_pb)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Pan_Rb)
        Me.Controls.Add(Me.Pan_Pb)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaProPerf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Procurement performance"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Bindingsource_Joob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tdg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Pb.ResumeLayout(False)
        CType(Me.Dgv_Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Restrictions.ResumeLayout(False)
        Me.Pan_Rb.ResumeLayout(False)
        CType(Me.DGV_Rb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Management_Consultant_Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Joob As System.Windows.Forms.BindingSource
    Friend WithEvents Bindingsource_Tdg As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_Tji As System.Windows.Forms.BindingSource
    Friend WithEvents lbl_choice_rb As System.Windows.Forms.Label
    Friend WithEvents lbl_choice_pb As System.Windows.Forms.Label
    Friend WithEvents Pan_Pb As System.Windows.Forms.Panel
    Friend WithEvents lbl_sector_ai As System.Windows.Forms.Label
    Friend WithEvents Pan_Rb As System.Windows.Forms.Panel
    Friend WithEvents LB_Pb As System.Windows.Forms.ListBox
    Friend WithEvents Btn_Tender_Report As System.Windows.Forms.Button
    Friend WithEvents Dgv_Pb As System.Windows.Forms.DataGridView
    Friend WithEvents Pan_Restrictions As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbl_timescapitalbase As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_valueofworkcanbewon As System.Windows.Forms.Label
    Friend WithEvents lbl_maxworkload As System.Windows.Forms.Label
    Friend WithEvents lbl_finalcapbseval As System.Windows.Forms.Label
    Friend WithEvents lbltdg_initfwdwrk As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_maxnumjobscanbewon As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbltdg_maxnumongoingjobs As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbltdg_initnumongoingjobs As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Filter_Period As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Client As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Sector As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Country As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Job As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Bidding_Period As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Company As System.Windows.Forms.ComboBox
    Friend WithEvents DGV_Rb As System.Windows.Forms.DataGridView
    Friend WithEvents cd_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_rb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joob_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum_rb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name_rb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sizedesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc_rb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_name_rb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joob_markup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joob_bid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bidding_period As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_bid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents procsuccessful As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_proccomment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_cumulwrkloadafterproc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tji_procsuccessful As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
