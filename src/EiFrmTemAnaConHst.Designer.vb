<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaConHst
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
        Dim DataGridViewCellStyle409 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle410 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle411 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle412 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle413 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle414 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle415 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle416 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle417 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle418 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle419 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle420 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaConHst))
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Gradings = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.cod_name_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_jobnum_disp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cou_id_job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_bimmodelused = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.joo_sectdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_jobstatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_sectorexpertiseaffbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_bimexpertiseaffbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_joblocaffbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_perchgbldcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Ad = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblcod_bimrating = New System.Windows.Forms.Label()
        Me.lblcou_name = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblcod_profile = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Pan_Details = New System.Windows.Forms.Panel()
        Me.Pic_country_flag = New System.Windows.Forms.PictureBox()
        Me.Menu_Main.SuspendLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Details.SuspendLayout()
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
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(181, 35)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(324, 15)
        Me.Label42.TabIndex = 121
        Me.Label42.Text = "Where used"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(506, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(464, 15)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Factors affecting build costs"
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
        DataGridViewCellStyle409.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle409.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle409.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle409.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle409.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle409.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle409.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle409
        Me.Dgv_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod_name_disp, Me.joo_jobnum_disp, Me.cou_id_job, Me.joo_bimmodelused, Me.joo_sectdesc, Me.ad_jobstatus, Me.ad_sectorexpertiseaffbldcost, Me.ad_bimexpertiseaffbldcost, Me.ad_joblocaffbldcost, Me.ad_perchgbldcost, Me.cod_num})
        Me.Dgv_Results.DataSource = Me.Bindingsource_Ad
        DataGridViewCellStyle410.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle410.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle410.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle410.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle410.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle410.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle410.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle410
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 51)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(982, 423)
        Me.Dgv_Results.TabIndex = 120
        '
        'cod_name_disp
        '
        Me.cod_name_disp.DataPropertyName = "cod_name_disp"
        DataGridViewCellStyle411.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cod_name_disp.DefaultCellStyle = DataGridViewCellStyle411
        Me.cod_name_disp.HeaderText = "Name"
        Me.cod_name_disp.Name = "cod_name_disp"
        Me.cod_name_disp.ReadOnly = True
        Me.cod_name_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_name_disp.Width = 175
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle412.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle412
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 30
        '
        'cou_id_job
        '
        Me.cou_id_job.DataPropertyName = "cou_id_job"
        DataGridViewCellStyle413.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cou_id_job.DefaultCellStyle = DataGridViewCellStyle413
        Me.cou_id_job.HeaderText = "In"
        Me.cou_id_job.Name = "cou_id_job"
        Me.cou_id_job.ReadOnly = True
        Me.cou_id_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cou_id_job.Width = 35
        '
        'joo_bimmodelused
        '
        Me.joo_bimmodelused.DataPropertyName = "joo_bimmodelused"
        DataGridViewCellStyle414.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_bimmodelused.DefaultCellStyle = DataGridViewCellStyle414
        Me.joo_bimmodelused.HeaderText = "BIM"
        Me.joo_bimmodelused.Name = "joo_bimmodelused"
        Me.joo_bimmodelused.ReadOnly = True
        Me.joo_bimmodelused.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_bimmodelused.Width = 40
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle415.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle415
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 140
        '
        'ad_jobstatus
        '
        Me.ad_jobstatus.DataPropertyName = "ad_jobstatus"
        DataGridViewCellStyle416.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_jobstatus.DefaultCellStyle = DataGridViewCellStyle416
        Me.ad_jobstatus.HeaderText = "Status"
        Me.ad_jobstatus.Name = "ad_jobstatus"
        Me.ad_jobstatus.ReadOnly = True
        Me.ad_jobstatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobstatus.Width = 80
        '
        'ad_sectorexpertiseaffbldcost
        '
        Me.ad_sectorexpertiseaffbldcost.DataPropertyName = "ad_sectorexpertiseaffbldcost"
        DataGridViewCellStyle417.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_sectorexpertiseaffbldcost.DefaultCellStyle = DataGridViewCellStyle417
        Me.ad_sectorexpertiseaffbldcost.HeaderText = "Expertise in sector"
        Me.ad_sectorexpertiseaffbldcost.Name = "ad_sectorexpertiseaffbldcost"
        Me.ad_sectorexpertiseaffbldcost.ReadOnly = True
        Me.ad_sectorexpertiseaffbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_sectorexpertiseaffbldcost.Width = 135
        '
        'ad_bimexpertiseaffbldcost
        '
        Me.ad_bimexpertiseaffbldcost.DataPropertyName = "ad_bimexpertiseaffbldcost"
        DataGridViewCellStyle418.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_bimexpertiseaffbldcost.DefaultCellStyle = DataGridViewCellStyle418
        Me.ad_bimexpertiseaffbldcost.HeaderText = "BIM experience"
        Me.ad_bimexpertiseaffbldcost.Name = "ad_bimexpertiseaffbldcost"
        Me.ad_bimexpertiseaffbldcost.ReadOnly = True
        Me.ad_bimexpertiseaffbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bimexpertiseaffbldcost.Width = 135
        '
        'ad_joblocaffbldcost
        '
        Me.ad_joblocaffbldcost.DataPropertyName = "ad_joblocaffbldcost"
        DataGridViewCellStyle419.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_joblocaffbldcost.DefaultCellStyle = DataGridViewCellStyle419
        Me.ad_joblocaffbldcost.HeaderText = "Location"
        Me.ad_joblocaffbldcost.Name = "ad_joblocaffbldcost"
        Me.ad_joblocaffbldcost.ReadOnly = True
        Me.ad_joblocaffbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_joblocaffbldcost.Width = 135
        '
        'ad_perchgbldcost
        '
        Me.ad_perchgbldcost.DataPropertyName = "ad_perchgbldcost"
        DataGridViewCellStyle420.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_perchgbldcost.DefaultCellStyle = DataGridViewCellStyle420
        Me.ad_perchgbldcost.HeaderText = "% change so far"
        Me.ad_perchgbldcost.Name = "ad_perchgbldcost"
        Me.ad_perchgbldcost.ReadOnly = True
        Me.ad_perchgbldcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perchgbldcost.Width = 60
        '
        'cod_num
        '
        Me.cod_num.DataPropertyName = "cod_num"
        Me.cod_num.HeaderText = "Number"
        Me.cod_num.Name = "cod_num"
        Me.cod_num.ReadOnly = True
        Me.cod_num.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_num.Visible = False
        '
        'Bindingsource_Ad
        '
        Me.Bindingsource_Ad.AllowNew = False
        Me.Bindingsource_Ad.Sort = ""
        '
        'lblcod_bimrating
        '
        Me.lblcod_bimrating.AutoSize = True
        Me.lblcod_bimrating.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcod_bimrating.ForeColor = System.Drawing.Color.Black
        Me.lblcod_bimrating.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcod_bimrating.Location = New System.Drawing.Point(105, 19)
        Me.lblcod_bimrating.Name = "lblcod_bimrating"
        Me.lblcod_bimrating.Size = New System.Drawing.Size(29, 13)
        Me.lblcod_bimrating.TabIndex = 130
        Me.lblcod_bimrating.Text = "Age"
        Me.lblcod_bimrating.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcou_name
        '
        Me.lblcou_name.AutoSize = True
        Me.lblcou_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcou_name.ForeColor = System.Drawing.Color.Black
        Me.lblcou_name.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcou_name.Location = New System.Drawing.Point(105, 3)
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
        Me.Label2.Location = New System.Drawing.Point(5, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Bim experience:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblcod_profile
        '
        Me.lblcod_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcod_profile.ForeColor = System.Drawing.Color.Black
        Me.lblcod_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcod_profile.Location = New System.Drawing.Point(105, 35)
        Me.lblcod_profile.Name = "lblcod_profile"
        Me.lblcod_profile.Size = New System.Drawing.Size(766, 136)
        Me.lblcod_profile.TabIndex = 127
        Me.lblcod_profile.Text = "Profile"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(51, 35)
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
        Me.Label3.Location = New System.Drawing.Point(38, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "Based in:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Details
        '
        Me.Pan_Details.Controls.Add(Me.lblcod_profile)
        Me.Pan_Details.Controls.Add(Me.Pic_country_flag)
        Me.Pan_Details.Controls.Add(Me.Label3)
        Me.Pan_Details.Controls.Add(Me.lblcod_bimrating)
        Me.Pan_Details.Controls.Add(Me.Label1)
        Me.Pan_Details.Controls.Add(Me.lblcou_name)
        Me.Pan_Details.Controls.Add(Me.Label2)
        Me.Pan_Details.Location = New System.Drawing.Point(5, 480)
        Me.Pan_Details.Name = "Pan_Details"
        Me.Pan_Details.Size = New System.Drawing.Size(985, 183)
        Me.Pan_Details.TabIndex = 171
        Me.Pan_Details.Visible = False
        '
        'Pic_country_flag
        '
        Me.Pic_country_flag.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pic_country_flag.Location = New System.Drawing.Point(877, 8)
        Me.Pic_country_flag.Name = "Pic_country_flag"
        Me.Pic_country_flag.Size = New System.Drawing.Size(98, 67)
        Me.Pic_country_flag.TabIndex = 131
        Me.Pic_country_flag.TabStop = False
        '
        'EiFrmTemAnaConHst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.Pan_Details)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Controls.Add(Me.Menu_Main)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaConHst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Consultant history"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Details.ResumeLayout(False)
        Me.Pan_Details.PerformLayout()
        CType(Me.Pic_country_flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Gradings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bindingsource_Ad As System.Windows.Forms.BindingSource
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Pic_country_flag As System.Windows.Forms.PictureBox
    Friend WithEvents lblcod_bimrating As System.Windows.Forms.Label
    Friend WithEvents lblcou_name As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblcod_profile As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Pan_Details As System.Windows.Forms.Panel
    Friend WithEvents cod_name_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_jobnum_disp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cou_id_job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_bimmodelused As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents joo_sectdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_jobstatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_sectorexpertiseaffbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_bimexpertiseaffbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_joblocaffbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_perchgbldcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_num As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
