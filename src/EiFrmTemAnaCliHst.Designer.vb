<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaCliHst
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaCliHst))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip
        Me.Mnu_Client_Information = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Gradings = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource_Ad_Sum = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bindingsource_Ad_Det = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbl_choice_det = New System.Windows.Forms.Label
        Me.lbl_choice_sum = New System.Windows.Forms.Label
        Me.Pan_Sum = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LB_Sum = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DGV_Results_Sum = New System.Windows.Forms.DataGridView
        Me.cli_name_disp_sum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cou_id_cli_sum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_reldesc_sum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_nji = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_njbf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_njw = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_vww = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_peroftot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_njc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_njfe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_njfot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_njfl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_markuppercost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pan_Det = New System.Windows.Forms.Panel
        Me.Label42 = New System.Windows.Forms.Label
        Me.Dgv_Results_Det = New System.Windows.Forms.DataGridView
        Me.cli_name_disp_det = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cou_id_cli_det = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cli_reldesc_det = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cou_name_job = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_reldesc1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ad_reldesc2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Menu_Main.SuspendLayout()
        CType(Me.BindingSource_Ad_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad_Det, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Sum.SuspendLayout()
        CType(Me.DGV_Results_Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Det.SuspendLayout()
        CType(Me.Dgv_Results_Det, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Client_Information, Me.Mnu_Gradings})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Client_Information
        '
        Me.Mnu_Client_Information.Name = "Mnu_Client_Information"
        Me.Mnu_Client_Information.Size = New System.Drawing.Size(121, 20)
        Me.Mnu_Client_Information.Text = "Client information"
        '
        'Mnu_Gradings
        '
        Me.Mnu_Gradings.Name = "Mnu_Gradings"
        Me.Mnu_Gradings.Size = New System.Drawing.Size(70, 20)
        Me.Mnu_Gradings.Text = "Gradings"
        '
        'BindingSource_Ad_Sum
        '
        Me.BindingSource_Ad_Sum.AllowNew = False
        Me.BindingSource_Ad_Sum.Sort = ""
        '
        'Bindingsource_Ad_Det
        '
        Me.Bindingsource_Ad_Det.AllowNew = False
        Me.Bindingsource_Ad_Det.Sort = ""
        '
        'lbl_choice_det
        '
        Me.lbl_choice_det.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_det.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_det.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_det.Location = New System.Drawing.Point(150, 30)
        Me.lbl_choice_det.Name = "lbl_choice_det"
        Me.lbl_choice_det.Size = New System.Drawing.Size(136, 18)
        Me.lbl_choice_det.TabIndex = 2
        Me.lbl_choice_det.Text = "DETAIL"
        Me.lbl_choice_det.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_det.UseMnemonic = False
        '
        'lbl_choice_sum
        '
        Me.lbl_choice_sum.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_sum.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_sum.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_sum.Location = New System.Drawing.Point(5, 30)
        Me.lbl_choice_sum.Name = "lbl_choice_sum"
        Me.lbl_choice_sum.Size = New System.Drawing.Size(136, 18)
        Me.lbl_choice_sum.TabIndex = 0
        Me.lbl_choice_sum.Text = "SUMMARY"
        Me.lbl_choice_sum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_sum.UseMnemonic = False
        '
        'Pan_Sum
        '
        Me.Pan_Sum.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(2, Byte), Integer))
        Me.Pan_Sum.Controls.Add(Me.Label3)
        Me.Pan_Sum.Controls.Add(Me.Label2)
        Me.Pan_Sum.Controls.Add(Me.LB_Sum)
        Me.Pan_Sum.Controls.Add(Me.Label1)
        Me.Pan_Sum.Controls.Add(Me.DGV_Results_Sum)
        Me.Pan_Sum.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Sum.Name = "Pan_Sum"
        Me.Pan_Sum.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Sum.TabIndex = 150
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(647, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(298, 15)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Jobs completed details"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(447, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(199, 15)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "Jobs won details"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_Sum
        '
        Me.LB_Sum.BackColor = System.Drawing.Color.White
        Me.LB_Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Sum.ForeColor = System.Drawing.Color.Black
        Me.LB_Sum.FormattingEnabled = True
        Me.LB_Sum.Items.AddRange(New Object() {"All clients", "Where jobs have been won"})
        Me.LB_Sum.Location = New System.Drawing.Point(5, 2)
        Me.LB_Sum.Name = "LB_Sum"
        Me.LB_Sum.Size = New System.Drawing.Size(169, 26)
        Me.LB_Sum.TabIndex = 132
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(325, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 15)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "Tendering details"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Results_Sum
        '
        Me.DGV_Results_Sum.AllowUserToAddRows = False
        Me.DGV_Results_Sum.AllowUserToDeleteRows = False
        Me.DGV_Results_Sum.AllowUserToResizeColumns = False
        Me.DGV_Results_Sum.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Results_Sum.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Results_Sum.AutoGenerateColumns = False
        Me.DGV_Results_Sum.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results_Sum.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Results_Sum.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results_Sum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cli_name_disp_sum, Me.cou_id_cli_sum, Me.cli_reldesc_sum, Me.cli_nji, Me.cli_njbf, Me.cli_njw, Me.cli_vww, Me.cli_peroftot, Me.cli_njc, Me.cli_njfe, Me.cli_njfot, Me.cli_njfl, Me.cli_markuppercost})
        Me.DGV_Results_Sum.DataSource = Me.BindingSource_Ad_Sum
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results_Sum.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Results_Sum.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results_Sum.Location = New System.Drawing.Point(5, 52)
        Me.DGV_Results_Sum.MultiSelect = False
        Me.DGV_Results_Sum.Name = "DGV_Results_Sum"
        Me.DGV_Results_Sum.ReadOnly = True
        Me.DGV_Results_Sum.RowHeadersVisible = False
        Me.DGV_Results_Sum.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results_Sum.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Results_Sum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results_Sum.Size = New System.Drawing.Size(958, 560)
        Me.DGV_Results_Sum.TabIndex = 130
        '
        'cli_name_disp_sum
        '
        Me.cli_name_disp_sum.DataPropertyName = "cli_name_disp"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name_disp_sum.DefaultCellStyle = DataGridViewCellStyle10
        Me.cli_name_disp_sum.HeaderText = "Client"
        Me.cli_name_disp_sum.Name = "cli_name_disp_sum"
        Me.cli_name_disp_sum.ReadOnly = True
        Me.cli_name_disp_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name_disp_sum.Width = 180
        '
        'cou_id_cli_sum
        '
        Me.cou_id_cli_sum.DataPropertyName = "cou_id_cli"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_cli_sum.DefaultCellStyle = DataGridViewCellStyle5
        Me.cou_id_cli_sum.HeaderText = "Base"
        Me.cou_id_cli_sum.Name = "cou_id_cli_sum"
        Me.cou_id_cli_sum.ReadOnly = True
        Me.cou_id_cli_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_cli_sum.Width = 40
        '
        'cli_reldesc_sum
        '
        Me.cli_reldesc_sum.DataPropertyName = "cli_reldesc"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cli_reldesc_sum.DefaultCellStyle = DataGridViewCellStyle23
        Me.cli_reldesc_sum.HeaderText = "Current relationship"
        Me.cli_reldesc_sum.Name = "cli_reldesc_sum"
        Me.cli_reldesc_sum.ReadOnly = True
        Me.cli_reldesc_sum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cli_nji
        '
        Me.cli_nji.DataPropertyName = "cli_nji"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_nji.DefaultCellStyle = DataGridViewCellStyle18
        Me.cli_nji.HeaderText = "No. jobs identified"
        Me.cli_nji.Name = "cli_nji"
        Me.cli_nji.ReadOnly = True
        Me.cli_nji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_nji.Width = 60
        '
        'cli_njbf
        '
        Me.cli_njbf.DataPropertyName = "cli_njbf"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_njbf.DefaultCellStyle = DataGridViewCellStyle6
        Me.cli_njbf.HeaderText = "No. jobs bid for"
        Me.cli_njbf.Name = "cli_njbf"
        Me.cli_njbf.ReadOnly = True
        Me.cli_njbf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_njbf.Width = 60
        '
        'cli_njw
        '
        Me.cli_njw.DataPropertyName = "cli_njw"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_njw.DefaultCellStyle = DataGridViewCellStyle7
        Me.cli_njw.HeaderText = "No. jobs won"
        Me.cli_njw.Name = "cli_njw"
        Me.cli_njw.ReadOnly = True
        Me.cli_njw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_njw.Width = 60
        '
        'cli_vww
        '
        Me.cli_vww.DataPropertyName = "cli_vww"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cli_vww.DefaultCellStyle = DataGridViewCellStyle8
        Me.cli_vww.HeaderText = "Value of work won"
        Me.cli_vww.Name = "cli_vww"
        Me.cli_vww.ReadOnly = True
        Me.cli_vww.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_vww.Width = 80
        '
        'cli_peroftot
        '
        Me.cli_peroftot.DataPropertyName = "cli_peroftot"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cli_peroftot.DefaultCellStyle = DataGridViewCellStyle3
        Me.cli_peroftot.HeaderText = "% of total"
        Me.cli_peroftot.Name = "cli_peroftot"
        Me.cli_peroftot.ReadOnly = True
        Me.cli_peroftot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_peroftot.Width = 60
        '
        'cli_njc
        '
        Me.cli_njc.DataPropertyName = "cli_njc"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_njc.DefaultCellStyle = DataGridViewCellStyle9
        Me.cli_njc.HeaderText = "No. jobs"
        Me.cli_njc.Name = "cli_njc"
        Me.cli_njc.ReadOnly = True
        Me.cli_njc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_njc.Width = 60
        '
        'cli_njfe
        '
        Me.cli_njfe.DataPropertyName = "cli_njfe"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_njfe.DefaultCellStyle = DataGridViewCellStyle11
        Me.cli_njfe.HeaderText = "Early"
        Me.cli_njfe.Name = "cli_njfe"
        Me.cli_njfe.ReadOnly = True
        Me.cli_njfe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_njfe.Width = 60
        '
        'cli_njfot
        '
        Me.cli_njfot.DataPropertyName = "cli_njfot"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cli_njfot.DefaultCellStyle = DataGridViewCellStyle31
        Me.cli_njfot.HeaderText = "On time"
        Me.cli_njfot.Name = "cli_njfot"
        Me.cli_njfot.ReadOnly = True
        Me.cli_njfot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_njfot.Width = 60
        '
        'cli_njfl
        '
        Me.cli_njfl.DataPropertyName = "cli_njfl"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cli_njfl.DefaultCellStyle = DataGridViewCellStyle12
        Me.cli_njfl.HeaderText = "Late"
        Me.cli_njfl.Name = "cli_njfl"
        Me.cli_njfl.ReadOnly = True
        Me.cli_njfl.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_njfl.Width = 60
        '
        'cli_markuppercost
        '
        Me.cli_markuppercost.DataPropertyName = "cli_markuppercost"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cli_markuppercost.DefaultCellStyle = DataGridViewCellStyle13
        Me.cli_markuppercost.HeaderText = "Markup % cost"
        Me.cli_markuppercost.Name = "cli_markuppercost"
        Me.cli_markuppercost.ReadOnly = True
        Me.cli_markuppercost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_markuppercost.Width = 60
        '
        'Pan_Det
        '
        Me.Pan_Det.Controls.Add(Me.Label42)
        Me.Pan_Det.Controls.Add(Me.Dgv_Results_Det)
        Me.Pan_Det.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Det.Name = "Pan_Det"
        Me.Pan_Det.Size = New System.Drawing.Size(985, 615)
        Me.Pan_Det.TabIndex = 151
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(322, 1)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(641, 15)
        Me.Label42.TabIndex = 125
        Me.Label42.Text = "How the relationship was formed"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Results_Det
        '
        Me.Dgv_Results_Det.AllowUserToAddRows = False
        Me.Dgv_Results_Det.AllowUserToDeleteRows = False
        Me.Dgv_Results_Det.AllowUserToResizeColumns = False
        Me.Dgv_Results_Det.AllowUserToResizeRows = False
        Me.Dgv_Results_Det.AutoGenerateColumns = False
        Me.Dgv_Results_Det.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Det.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_Det.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Dgv_Results_Det.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_Det.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cli_name_disp_det, Me.cou_id_cli_det, Me.cli_reldesc_det, Me.joo_jobnum_disp, Me.cou_name_job, Me.joo_type, Me.joo_bimmodelused, Me.ad_reldesc1, Me.ad_reldesc2})
        Me.Dgv_Results_Det.DataSource = Me.Bindingsource_Ad_Det
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_Det.DefaultCellStyle = DataGridViewCellStyle17
        Me.Dgv_Results_Det.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Det.Location = New System.Drawing.Point(1, 18)
        Me.Dgv_Results_Det.MultiSelect = False
        Me.Dgv_Results_Det.Name = "Dgv_Results_Det"
        Me.Dgv_Results_Det.ReadOnly = True
        Me.Dgv_Results_Det.RowHeadersVisible = False
        Me.Dgv_Results_Det.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_Det.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results_Det.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_Det.Size = New System.Drawing.Size(978, 590)
        Me.Dgv_Results_Det.TabIndex = 124
        '
        'cli_name_disp_det
        '
        Me.cli_name_disp_det.DataPropertyName = "cli_name_disp"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cli_name_disp_det.DefaultCellStyle = DataGridViewCellStyle15
        Me.cli_name_disp_det.HeaderText = "Client"
        Me.cli_name_disp_det.Name = "cli_name_disp_det"
        Me.cli_name_disp_det.ReadOnly = True
        Me.cli_name_disp_det.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cli_name_disp_det.Width = 180
        '
        'cou_id_cli_det
        '
        Me.cou_id_cli_det.DataPropertyName = "cou_id_cli"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_cli_det.DefaultCellStyle = DataGridViewCellStyle16
        Me.cou_id_cli_det.HeaderText = "Base"
        Me.cou_id_cli_det.Name = "cou_id_cli_det"
        Me.cou_id_cli_det.ReadOnly = True
        Me.cou_id_cli_det.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_cli_det.Width = 40
        '
        'cli_reldesc_det
        '
        Me.cli_reldesc_det.DataPropertyName = "cli_reldesc"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cli_reldesc_det.DefaultCellStyle = DataGridViewCellStyle19
        Me.cli_reldesc_det.HeaderText = "Current relationship"
        Me.cli_reldesc_det.Name = "cli_reldesc_det"
        Me.cli_reldesc_det.ReadOnly = True
        Me.cli_reldesc_det.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle20
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 30
        '
        'cou_name_job
        '
        Me.cou_name_job.DataPropertyName = "cou_name_job"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.cou_name_job.DefaultCellStyle = DataGridViewCellStyle21
        Me.cou_name_job.HeaderText = "Country"
        Me.cou_name_job.Name = "cou_name_job"
        Me.cou_name_job.ReadOnly = True
        Me.cou_name_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_name_job.Width = 130
        '
        'joo_type
        '
        Me.joo_type.DataPropertyName = "joo_type"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_type.DefaultCellStyle = DataGridViewCellStyle22
        Me.joo_type.HeaderText = "Type"
        Me.joo_type.Name = "joo_type"
        Me.joo_type.ReadOnly = True
        Me.joo_type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_type.Width = 40
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused.DefaultCellStyle = DataGridViewCellStyle24
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused.Width = 40
        '
        'ad_reldesc1
        '
        Me.ad_reldesc1.DataPropertyName = "ad_reldesc1"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ad_reldesc1.DefaultCellStyle = DataGridViewCellStyle25
        Me.ad_reldesc1.HeaderText = "Factor affecting the relationship"
        Me.ad_reldesc1.Name = "ad_reldesc1"
        Me.ad_reldesc1.ReadOnly = True
        Me.ad_reldesc1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_reldesc1.Width = 250
        '
        'ad_reldesc2
        '
        Me.ad_reldesc2.DataPropertyName = "ad_reldesc2"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ad_reldesc2.DefaultCellStyle = DataGridViewCellStyle26
        Me.ad_reldesc2.HeaderText = "Affect"
        Me.ad_reldesc2.Name = "ad_reldesc2"
        Me.ad_reldesc2.ReadOnly = True
        Me.ad_reldesc2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_reldesc2.Width = 150
        '
        'EiFrmTemAnaCliHst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_choice_det)
        Me.Controls.Add(Me.lbl_choice_sum)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Pan_Det)
        Me.Controls.Add(Me.Pan_Sum)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaCliHst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Client history"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.BindingSource_Ad_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad_Det, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Sum.ResumeLayout(False)
        CType(Me.DGV_Results_Sum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Det.ResumeLayout(False)
        CType(Me.Dgv_Results_Det, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Gradings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Ad_Det As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_Ad_Sum As System.Windows.Forms.BindingSource
    Friend WithEvents Mnu_Client_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_choice_det As System.Windows.Forms.Label
    Friend WithEvents lbl_choice_sum As System.Windows.Forms.Label
    Friend WithEvents Pan_Sum As System.Windows.Forms.Panel
    Friend WithEvents Pan_Det As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LB_Sum As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DGV_Results_Sum As System.Windows.Forms.DataGridView
    Friend WithEvents cli_name_disp_sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_cli_sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_reldesc_sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_nji As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_njbf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_njw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_vww As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_peroftot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_njc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_njfe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_njfot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_njfl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_markuppercost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results_Det As System.Windows.Forms.DataGridView
    Friend WithEvents cli_name_disp_det As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_cli_det As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cli_reldesc_det As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_name_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_reldesc1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_reldesc2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
