<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaPrjHst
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaPrjHst))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Gradings = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.prd_name_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_per_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectshort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_basicperf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_affecttime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_bonuspaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsf_initprjmanexpleveldesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_affectbonus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_affectjobloc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_affecttakingover = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_overallperf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_reasonforleaving = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prd_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblprd_salary = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox()
        Me.lblprd_age = New System.Windows.Forms.Label()
        Me.lblcou_name = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblprd_profile = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblprd_qualifications = New System.Windows.Forms.Label()
        Me.Menu_Main.SuspendLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Gradings})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(992, 24)
        Me.Menu_Main.TabIndex = 49
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Gradings
        '
        Me.Mnu_Gradings.Name = "Mnu_Gradings"
        Me.Mnu_Gradings.Size = New System.Drawing.Size(70, 20)
        Me.Mnu_Gradings.Text = "Gradings"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(682, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 15)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "Deterioration"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Green
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(377, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 15)
        Me.Label5.TabIndex = 123
        Me.Label5.Text = "Improvement factors"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(117, 47)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(190, 15)
        Me.Label42.TabIndex = 121
        Me.Label42.Text = "Where used"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(446, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(235, 15)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Bonus payments in the period"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.prd_name_disp, Me.ad_per_disp, Me.ad_status, Me.joo_jobnum_disp, Me.cou_id_job, Me.joo_sectshort, Me.joo_bimmodelused, Me.ad_basicperf, Me.ad_affecttime, Me.ad_bonuspaid, Me.tsf_initprjmanexpleveldesc, Me.ad_affectbonus, Me.ad_affectjobloc, Me.ad_affecttakingover, Me.ad_overallperf, Me.ad_reasonforleaving, Me.prd_num, Me.joo_sectdesc})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle11
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(6, 64)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(982, 381)
        Me.Dgv_Results.TabIndex = 120
        '
        'prd_name_disp
        '
        Me.prd_name_disp.DataPropertyName = "prd_name_disp"
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prd_name_disp.DefaultCellStyle = DataGridViewCellStyle13
        Me.prd_name_disp.HeaderText = "Name"
        Me.prd_name_disp.Name = "prd_name_disp"
        Me.prd_name_disp.ReadOnly = True
        Me.prd_name_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_name_disp.Width = 110
        '
        'ad_per_disp
        '
        Me.ad_per_disp.DataPropertyName = "ad_per_disp"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_per_disp.DefaultCellStyle = DataGridViewCellStyle14
        Me.ad_per_disp.HeaderText = "Per"
        Me.ad_per_disp.Name = "ad_per_disp"
        Me.ad_per_disp.ReadOnly = True
        Me.ad_per_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_per_disp.Width = 30
        '
        'ad_status
        '
        Me.ad_status.DataPropertyName = "ad_status"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_status.DefaultCellStyle = DataGridViewCellStyle15
        Me.ad_status.HeaderText = "Status"
        Me.ad_status.Name = "ad_status"
        Me.ad_status.ReadOnly = True
        Me.ad_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_status.Width = 60
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle16
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 30
        '
        'cou_id_job
        '
        Me.cou_id_job.DataPropertyName = "cou_id_job"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_job.DefaultCellStyle = DataGridViewCellStyle17
        Me.cou_id_job.HeaderText = "In"
        Me.cou_id_job.Name = "cou_id_job"
        Me.cou_id_job.ReadOnly = True
        Me.cou_id_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_job.Width = 35
        '
        'joo_sectshort
        '
        Me.joo_sectshort.DataPropertyName = "joo_sectshort"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_sectshort.DefaultCellStyle = DataGridViewCellStyle18
        Me.joo_sectshort.HeaderText = "Sec"
        Me.joo_sectshort.Name = "joo_sectshort"
        Me.joo_sectshort.ReadOnly = True
        Me.joo_sectshort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectshort.Width = 35
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused.DefaultCellStyle = DataGridViewCellStyle20
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused.Visible = False
        Me.joo_bimmodelused.Width = 40
        '
        'ad_basicperf
        '
        Me.ad_basicperf.DataPropertyName = "ad_basicperf"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_basicperf.DefaultCellStyle = DataGridViewCellStyle2
        Me.ad_basicperf.HeaderText = "Basic grading"
        Me.ad_basicperf.Name = "ad_basicperf"
        Me.ad_basicperf.ReadOnly = True
        Me.ad_basicperf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_basicperf.Width = 70
        '
        'ad_affecttime
        '
        Me.ad_affecttime.DataPropertyName = "ad_affecttime"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ad_affecttime.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_affecttime.HeaderText = "Affect of time with the company"
        Me.ad_affecttime.Name = "ad_affecttime"
        Me.ad_affecttime.ReadOnly = True
        Me.ad_affecttime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affecttime.Width = 70
        '
        'ad_bonuspaid
        '
        Me.ad_bonuspaid.DataPropertyName = "ad_bonuspaid"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_bonuspaid.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_bonuspaid.HeaderText = "%"
        Me.ad_bonuspaid.Name = "ad_bonuspaid"
        Me.ad_bonuspaid.ReadOnly = True
        Me.ad_bonuspaid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bonuspaid.Width = 40
        '
        'tsf_initprjmanexpleveldesc
        '
        Me.tsf_initprjmanexpleveldesc.DataPropertyName = "tsf_initprjmanexpleveldesc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsf_initprjmanexpleveldesc.DefaultCellStyle = DataGridViewCellStyle5
        Me.tsf_initprjmanexpleveldesc.HeaderText = "Expectation level"
        Me.tsf_initprjmanexpleveldesc.Name = "tsf_initprjmanexpleveldesc"
        Me.tsf_initprjmanexpleveldesc.ReadOnly = True
        Me.tsf_initprjmanexpleveldesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initprjmanexpleveldesc.Width = 115
        '
        'ad_affectbonus
        '
        Me.ad_affectbonus.DataPropertyName = "ad_affectbonus"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_affectbonus.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_affectbonus.HeaderText = "Affect of bonus payment"
        Me.ad_affectbonus.Name = "ad_affectbonus"
        Me.ad_affectbonus.ReadOnly = True
        Me.ad_affectbonus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affectbonus.Width = 80
        '
        'ad_affectjobloc
        '
        Me.ad_affectjobloc.DataPropertyName = "ad_affectjobloc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_affectjobloc.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_affectjobloc.HeaderText = "Affect of job location"
        Me.ad_affectjobloc.Name = "ad_affectjobloc"
        Me.ad_affectjobloc.ReadOnly = True
        Me.ad_affectjobloc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affectjobloc.Width = 80
        '
        'ad_affecttakingover
        '
        Me.ad_affecttakingover.DataPropertyName = "ad_affecttakingover"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_affecttakingover.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_affecttakingover.HeaderText = "Affect of taking over from another"
        Me.ad_affecttakingover.Name = "ad_affecttakingover"
        Me.ad_affecttakingover.ReadOnly = True
        Me.ad_affecttakingover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affecttakingover.Width = 80
        '
        'ad_overallperf
        '
        Me.ad_overallperf.DataPropertyName = "ad_overallperf"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_overallperf.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_overallperf.HeaderText = "Overall grading"
        Me.ad_overallperf.Name = "ad_overallperf"
        Me.ad_overallperf.ReadOnly = True
        Me.ad_overallperf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_overallperf.Width = 70
        '
        'ad_reasonforleaving
        '
        Me.ad_reasonforleaving.DataPropertyName = "ad_reasonleaving"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_reasonforleaving.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_reasonforleaving.HeaderText = "Reason for leaving"
        Me.ad_reasonforleaving.Name = "ad_reasonforleaving"
        Me.ad_reasonforleaving.ReadOnly = True
        Me.ad_reasonforleaving.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_reasonforleaving.Width = 60
        '
        'prd_num
        '
        Me.prd_num.DataPropertyName = "prd_num"
        Me.prd_num.HeaderText = "Number"
        Me.prd_num.Name = "prd_num"
        Me.prd_num.ReadOnly = True
        Me.prd_num.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prd_num.Visible = False
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle19
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Visible = False
        Me.joo_sectdesc.Width = 140
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'lblprd_salary
        '
        Me.lblprd_salary.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_salary.ForeColor = System.Drawing.Color.Black
        Me.lblprd_salary.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_salary.Location = New System.Drawing.Point(103, 647)
        Me.lblprd_salary.Name = "lblprd_salary"
        Me.lblprd_salary.Size = New System.Drawing.Size(50, 13)
        Me.lblprd_salary.TabIndex = 134
        Me.lblprd_salary.Text = "Salary"
        Me.lblprd_salary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(48, 647)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "Salary:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.label23.ForeColor = System.Drawing.Color.Black
        Me.label23.Location = New System.Drawing.Point(9, 631)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(88, 13)
        Me.label23.TabIndex = 132
        Me.label23.Text = "Qualifications:"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_country_flag.Location = New System.Drawing.Point(890, 471)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(98, 67)
        Me.Pic_country_flag.TabIndex = 131
        Me.Pic_country_flag.TabStop = False
        '
        'lblprd_age
        '
        Me.lblprd_age.AutoSize = True
        Me.lblprd_age.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_age.ForeColor = System.Drawing.Color.Black
        Me.lblprd_age.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_age.Location = New System.Drawing.Point(103, 483)
        Me.lblprd_age.Name = "lblprd_age"
        Me.lblprd_age.Size = New System.Drawing.Size(29, 13)
        Me.lblprd_age.TabIndex = 130
        Me.lblprd_age.Text = "Age"
        Me.lblprd_age.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcou_name
        '
        Me.lblcou_name.AutoSize = True
        Me.lblcou_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcou_name.ForeColor = System.Drawing.Color.Black
        Me.lblcou_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcou_name.Location = New System.Drawing.Point(103, 467)
        Me.lblcou_name.Name = "lblcou_name"
        Me.lblcou_name.Size = New System.Drawing.Size(53, 13)
        Me.lblcou_name.TabIndex = 129
        Me.lblcou_name.Text = "Country"
        Me.lblcou_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(63, 483)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Age:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblprd_profile
        '
        Me.lblprd_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_profile.ForeColor = System.Drawing.Color.Black
        Me.lblprd_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_profile.Location = New System.Drawing.Point(103, 499)
        Me.lblprd_profile.Name = "lblprd_profile"
        Me.lblprd_profile.Size = New System.Drawing.Size(781, 129)
        Me.lblprd_profile.TabIndex = 127
        Me.lblprd_profile.Text = "Profile"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(49, 499)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Profile:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(36, 467)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "Based in:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblprd_qualifications
        '
        Me.lblprd_qualifications.AutoSize = True
        Me.lblprd_qualifications.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_qualifications.ForeColor = System.Drawing.Color.Black
        Me.lblprd_qualifications.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_qualifications.Location = New System.Drawing.Point(103, 631)
        Me.lblprd_qualifications.Name = "lblprd_qualifications"
        Me.lblprd_qualifications.Size = New System.Drawing.Size(83, 13)
        Me.lblprd_qualifications.TabIndex = 135
        Me.lblprd_qualifications.Text = "Qualifications"
        Me.lblprd_qualifications.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EiFrmTemAnaPrjHst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lblprd_qualifications)
        Me.Controls.Add(Me.lblprd_salary)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.Pic_country_flag)
        Me.Controls.Add(Me.lblprd_age)
        Me.Controls.Add(Me.lblcou_name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblprd_profile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaPrjHst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Project manager history"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Gradings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents lblprd_salary As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents label23 As System.Windows.Forms.Label
    Friend WithEvents Pic_country_flag As System.Windows.Forms.PictureBox
    Friend WithEvents lblprd_age As System.Windows.Forms.Label
    Friend WithEvents lblcou_name As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblprd_profile As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblprd_qualifications As System.Windows.Forms.Label
    Friend WithEvents prd_name_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_per_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectshort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_basicperf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_affecttime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_bonuspaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsf_initprjmanexpleveldesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_affectbonus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_affectjobloc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_affecttakingover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_overallperf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_reasonforleaving As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prd_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
