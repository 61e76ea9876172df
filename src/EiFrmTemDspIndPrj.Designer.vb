<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDspIndPrj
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
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDspIndPrj))
        Me.lbl_current = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblprd_profile = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblcou_name = New System.Windows.Forms.Label()
        Me.lblprd_age = New System.Windows.Forms.Label()
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox()
        Me.lblprd_qualifications = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.lblprd_salary = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.ad_per_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Pan_History = New System.Windows.Forms.Panel()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Lbl_cloned_from = New System.Windows.Forms.Label()
        Me.lbl_not_used_before = New System.Windows.Forms.Label()
        Me.Pan_Not_Used_Before = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_History.SuspendLayout()
        Me.Pan_Not_Used_Before.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_current
        '
        Me.lbl_current.AutoSize = True
        Me.lbl_current.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_current.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_current.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_current.Location = New System.Drawing.Point(5, 9)
        Me.lbl_current.Name = "lbl_current"
        Me.lbl_current.Size = New System.Drawing.Size(128, 13)
        Me.lbl_current.TabIndex = 54
        Me.lbl_current.Text = "PROJECT MANAGER"
        Me.lbl_current.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(39, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Based in:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(52, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Profile:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblprd_profile
        '
        Me.lblprd_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_profile.ForeColor = System.Drawing.Color.Black
        Me.lblprd_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_profile.Location = New System.Drawing.Point(106, 60)
        Me.lblprd_profile.Name = "lblprd_profile"
        Me.lblprd_profile.Size = New System.Drawing.Size(781, 129)
        Me.lblprd_profile.TabIndex = 58
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(66, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Age:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcou_name
        '
        Me.lblcou_name.AutoSize = True
        Me.lblcou_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcou_name.ForeColor = System.Drawing.Color.Black
        Me.lblcou_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcou_name.Location = New System.Drawing.Point(106, 28)
        Me.lblcou_name.Name = "lblcou_name"
        Me.lblcou_name.Size = New System.Drawing.Size(11, 13)
        Me.lblcou_name.TabIndex = 60
        Me.lblcou_name.Text = " "
        Me.lblcou_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblprd_age
        '
        Me.lblprd_age.AutoSize = True
        Me.lblprd_age.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_age.ForeColor = System.Drawing.Color.Black
        Me.lblprd_age.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_age.Location = New System.Drawing.Point(106, 44)
        Me.lblprd_age.Name = "lblprd_age"
        Me.lblprd_age.Size = New System.Drawing.Size(11, 13)
        Me.lblprd_age.TabIndex = 61
        Me.lblprd_age.Text = " "
        Me.lblprd_age.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_country_flag.Location = New System.Drawing.Point(893, 9)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(98, 67)
        Me.Pic_country_flag.TabIndex = 100
        Me.Pic_country_flag.TabStop = False
        '
        'lblprd_qualifications
        '
        Me.lblprd_qualifications.AutoSize = True
        Me.lblprd_qualifications.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_qualifications.ForeColor = System.Drawing.Color.Black
        Me.lblprd_qualifications.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_qualifications.Location = New System.Drawing.Point(106, 192)
        Me.lblprd_qualifications.Name = "lblprd_qualifications"
        Me.lblprd_qualifications.Size = New System.Drawing.Size(11, 13)
        Me.lblprd_qualifications.TabIndex = 102
        Me.lblprd_qualifications.Text = " "
        Me.lblprd_qualifications.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.label23.ForeColor = System.Drawing.Color.Black
        Me.label23.Location = New System.Drawing.Point(12, 192)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(88, 13)
        Me.label23.TabIndex = 101
        Me.label23.Text = "Qualifications:"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblprd_salary
        '
        Me.lblprd_salary.AutoSize = True
        Me.lblprd_salary.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblprd_salary.ForeColor = System.Drawing.Color.Black
        Me.lblprd_salary.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblprd_salary.Location = New System.Drawing.Point(106, 208)
        Me.lblprd_salary.Name = "lblprd_salary"
        Me.lblprd_salary.Size = New System.Drawing.Size(11, 13)
        Me.lblprd_salary.TabIndex = 104
        Me.lblprd_salary.Text = " "
        Me.lblprd_salary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(51, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "Salary:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ad_per_disp, Me.ad_status, Me.joo_jobnum_disp, Me.cou_id_job, Me.joo_sectdesc, Me.joo_bimmodelused, Me.ad_basicperf, Me.ad_affecttime, Me.ad_bonuspaid, Me.tsf_initprjmanexpleveldesc, Me.ad_affectbonus, Me.ad_affectjobloc, Me.ad_affecttakingover, Me.ad_overallperf, Me.ad_reasonforleaving})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle20
        Me.Dgv_Results.Enabled = False
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(3, 37)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(986, 357)
        Me.Dgv_Results.TabIndex = 105
        '
        'ad_per_disp
        '
        Me.ad_per_disp.DataPropertyName = "ad_per_disp"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_per_disp.DefaultCellStyle = DataGridViewCellStyle2
        Me.ad_per_disp.HeaderText = "Per"
        Me.ad_per_disp.Name = "ad_per_disp"
        Me.ad_per_disp.ReadOnly = True
        Me.ad_per_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_per_disp.Width = 30
        '
        'ad_status
        '
        Me.ad_status.DataPropertyName = "ad_status"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_status.DefaultCellStyle = DataGridViewCellStyle3
        Me.ad_status.HeaderText = "Status"
        Me.ad_status.Name = "ad_status"
        Me.ad_status.ReadOnly = True
        Me.ad_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_status.Width = 60
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle4
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 30
        '
        'cou_id_job
        '
        Me.cou_id_job.DataPropertyName = "cou_id_job"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_job.DefaultCellStyle = DataGridViewCellStyle5
        Me.cou_id_job.HeaderText = "In"
        Me.cou_id_job.Name = "cou_id_job"
        Me.cou_id_job.ReadOnly = True
        Me.cou_id_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_job.Width = 30
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle6
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused.DefaultCellStyle = DataGridViewCellStyle7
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
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_basicperf.DefaultCellStyle = DataGridViewCellStyle22
        Me.ad_basicperf.HeaderText = "Basic grading"
        Me.ad_basicperf.Name = "ad_basicperf"
        Me.ad_basicperf.ReadOnly = True
        Me.ad_basicperf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_basicperf.Width = 70
        '
        'ad_affecttime
        '
        Me.ad_affecttime.DataPropertyName = "ad_affecttime"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_affecttime.DefaultCellStyle = DataGridViewCellStyle23
        Me.ad_affecttime.HeaderText = "Affect of time with the company"
        Me.ad_affecttime.Name = "ad_affecttime"
        Me.ad_affecttime.ReadOnly = True
        Me.ad_affecttime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affecttime.Width = 80
        '
        'ad_bonuspaid
        '
        Me.ad_bonuspaid.DataPropertyName = "ad_bonuspaid"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_bonuspaid.DefaultCellStyle = DataGridViewCellStyle24
        Me.ad_bonuspaid.HeaderText = "%"
        Me.ad_bonuspaid.Name = "ad_bonuspaid"
        Me.ad_bonuspaid.ReadOnly = True
        Me.ad_bonuspaid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bonuspaid.Width = 40
        '
        'tsf_initprjmanexpleveldesc
        '
        Me.tsf_initprjmanexpleveldesc.DataPropertyName = "tsf_initprjmanexpleveldesc"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.tsf_initprjmanexpleveldesc.DefaultCellStyle = DataGridViewCellStyle25
        Me.tsf_initprjmanexpleveldesc.HeaderText = "Expectation level"
        Me.tsf_initprjmanexpleveldesc.Name = "tsf_initprjmanexpleveldesc"
        Me.tsf_initprjmanexpleveldesc.ReadOnly = True
        Me.tsf_initprjmanexpleveldesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsf_initprjmanexpleveldesc.Width = 130
        '
        'ad_affectbonus
        '
        Me.ad_affectbonus.DataPropertyName = "ad_affectbonus"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_affectbonus.DefaultCellStyle = DataGridViewCellStyle26
        Me.ad_affectbonus.HeaderText = "Affect of bonus payment"
        Me.ad_affectbonus.Name = "ad_affectbonus"
        Me.ad_affectbonus.ReadOnly = True
        Me.ad_affectbonus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affectbonus.Width = 80
        '
        'ad_affectjobloc
        '
        Me.ad_affectjobloc.DataPropertyName = "ad_affectjobloc"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_affectjobloc.DefaultCellStyle = DataGridViewCellStyle27
        Me.ad_affectjobloc.HeaderText = "Affect of job location"
        Me.ad_affectjobloc.Name = "ad_affectjobloc"
        Me.ad_affectjobloc.ReadOnly = True
        Me.ad_affectjobloc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affectjobloc.Width = 80
        '
        'ad_affecttakingover
        '
        Me.ad_affecttakingover.DataPropertyName = "ad_affecttakingover"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_affecttakingover.DefaultCellStyle = DataGridViewCellStyle28
        Me.ad_affecttakingover.HeaderText = "Affect of taking over from another"
        Me.ad_affecttakingover.Name = "ad_affecttakingover"
        Me.ad_affecttakingover.ReadOnly = True
        Me.ad_affecttakingover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_affecttakingover.Width = 80
        '
        'ad_overallperf
        '
        Me.ad_overallperf.DataPropertyName = "ad_overallperf"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_overallperf.DefaultCellStyle = DataGridViewCellStyle29
        Me.ad_overallperf.HeaderText = "Overall grading"
        Me.ad_overallperf.Name = "ad_overallperf"
        Me.ad_overallperf.ReadOnly = True
        Me.ad_overallperf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_overallperf.Width = 70
        '
        'ad_reasonforleaving
        '
        Me.ad_reasonforleaving.DataPropertyName = "ad_reasonleaving"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_reasonforleaving.DefaultCellStyle = DataGridViewCellStyle30
        Me.ad_reasonforleaving.HeaderText = "Reason for leaving"
        Me.ad_reasonforleaving.Name = "ad_reasonforleaving"
        Me.ad_reasonforleaving.ReadOnly = True
        Me.ad_reasonforleaving.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_reasonforleaving.Width = 60
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(3, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(291, 15)
        Me.Label42.TabIndex = 116
        Me.Label42.Text = "Where used"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(444, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(250, 15)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "Bonus payments in the period"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Green
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(365, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(329, 15)
        Me.Label5.TabIndex = 118
        Me.Label5.Text = "Improvement factors"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(695, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 15)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "Deterioration"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_History
        '
        Me.Pan_History.Controls.Add(Me.ListBox3)
        Me.Pan_History.Controls.Add(Me.Label7)
        Me.Pan_History.Controls.Add(Me.ListBox4)
        Me.Pan_History.Controls.Add(Me.Label5)
        Me.Pan_History.Controls.Add(Me.Label42)
        Me.Pan_History.Controls.Add(Me.Label4)
        Me.Pan_History.Controls.Add(Me.Dgv_Results)
        Me.Pan_History.Location = New System.Drawing.Point(5, 260)
        Me.Pan_History.Name = "Pan_History"
        Me.Pan_History.Size = New System.Drawing.Size(992, 403)
        Me.Pan_History.TabIndex = 120
        Me.Pan_History.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox3.ForeColor = System.Drawing.Color.Black
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(908, 597)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(72, 17)
        Me.ListBox3.TabIndex = 6
        Me.ListBox3.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox4.ForeColor = System.Drawing.Color.Black
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(865, 597)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(40, 17)
        Me.ListBox4.TabIndex = 4
        Me.ListBox4.Visible = False
        '
        'Lbl_cloned_from
        '
        Me.Lbl_cloned_from.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cloned_from.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_cloned_from.Location = New System.Drawing.Point(778, 4)
        Me.Lbl_cloned_from.Name = "Lbl_cloned_from"
        Me.Lbl_cloned_from.Size = New System.Drawing.Size(109, 29)
        Me.Lbl_cloned_from.TabIndex = 124
        Me.Lbl_cloned_from.Text = "CLONED"
        Me.Lbl_cloned_from.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_cloned_from.Visible = False
        '
        'lbl_not_used_before
        '
        Me.lbl_not_used_before.AutoSize = True
        Me.lbl_not_used_before.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_not_used_before.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_not_used_before.Location = New System.Drawing.Point(3, 3)
        Me.lbl_not_used_before.Name = "lbl_not_used_before"
        Me.lbl_not_used_before.Size = New System.Drawing.Size(286, 18)
        Me.lbl_not_used_before.TabIndex = 125
        Me.lbl_not_used_before.Text = "XXXX has not been used before"
        Me.lbl_not_used_before.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Not_Used_Before
        '
        Me.Pan_Not_Used_Before.Controls.Add(Me.lbl_not_used_before)
        Me.Pan_Not_Used_Before.Location = New System.Drawing.Point(5, 260)
        Me.Pan_Not_Used_Before.Name = "Pan_Not_Used_Before"
        Me.Pan_Not_Used_Before.Size = New System.Drawing.Size(502, 39)
        Me.Pan_Not_Used_Before.TabIndex = 126
        Me.Pan_Not_Used_Before.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(5, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(986, 17)
        Me.Label8.TabIndex = 127
        Me.Label8.Text = "HISTORY WITH THE COMPANY"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EiFrmTemDspIndPrj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(997, 673)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Pan_Not_Used_Before)
        Me.Controls.Add(Me.Lbl_cloned_from)
        Me.Controls.Add(Me.Pan_History)
        Me.Controls.Add(Me.lblprd_salary)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblprd_qualifications)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.Pic_country_flag)
        Me.Controls.Add(Me.lblprd_age)
        Me.Controls.Add(Me.lblcou_name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblprd_profile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_current)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDspIndPrj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Project Manager Details"
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_History.ResumeLayout(False)
        Me.Pan_Not_Used_Before.ResumeLayout(False)
        Me.Pan_Not_Used_Before.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_current As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblprd_profile As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblcou_name As System.Windows.Forms.Label
    Friend WithEvents lblprd_age As System.Windows.Forms.Label
    Friend WithEvents Pic_country_flag As System.Windows.Forms.PictureBox
    Friend WithEvents lblprd_qualifications As System.Windows.Forms.Label
    Friend WithEvents label23 As System.Windows.Forms.Label
    Friend WithEvents lblprd_salary As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Pan_History As System.Windows.Forms.Panel
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_cloned_from As System.Windows.Forms.Label
    Friend WithEvents ad_per_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents lbl_not_used_before As System.Windows.Forms.Label
    Friend WithEvents Pan_Not_Used_Before As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
