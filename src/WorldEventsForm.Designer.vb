<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaWe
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaWe))
        Me.Bindingsource_twe = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dgv_Results = New System.Windows.Forms.DataGridView()
        Me.Pan_Details = New System.Windows.Forms.Panel()
        Me.ImagePictureBox = New System.Windows.Forms.PictureBox()
        Me.txttwe_impactfurtherinfo = New System.Windows.Forms.TextBox()
        Me.Cmb_Filter_Period = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Category = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Job = New System.Windows.Forms.ComboBox()
        Me.Cmb_Filter_Nature = New System.Windows.Forms.ComboBox()
        Me.PeriodColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearQuarterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.twe_impactcat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JobColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.twe_impactdetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.twe_impactnature = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.twe_impactfurtherinfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.img_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Bindingsource_twe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Details.SuspendLayout()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bindingsource_twe
        '
        Me.Bindingsource_twe.AllowNew = False
        Me.Bindingsource_twe.Sort = ""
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
        Me.Dgv_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PeriodColumn, Me.per_status, Me.YearQuarterColumn, Me.twe_impactcat, Me.JobColumn, Me.twe_impactdetail, Me.twe_impactnature, Me.twe_impactfurtherinfo, Me.img_id})
        Me.Dgv_Results.DataSource = Me.Bindingsource_twe
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results.Location = New System.Drawing.Point(5, 30)
        Me.Dgv_Results.MultiSelect = False
        Me.Dgv_Results.Name = "Dgv_Results"
        Me.Dgv_Results.ReadOnly = True
        Me.Dgv_Results.RowHeadersVisible = False
        Me.Dgv_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results.RowTemplate.Height = 33
        Me.Dgv_Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results.Size = New System.Drawing.Size(937, 484)
        Me.Dgv_Results.TabIndex = 10
        '
        'Pan_Details
        '
        Me.Pan_Details.Controls.Add(Me.ImagePictureBox)
        Me.Pan_Details.Controls.Add(Me.txttwe_impactfurtherinfo)
        Me.Pan_Details.Location = New System.Drawing.Point(5, 520)
        Me.Pan_Details.Name = "Pan_Details"
        Me.Pan_Details.Size = New System.Drawing.Size(937, 143)
        Me.Pan_Details.TabIndex = 172
        Me.Pan_Details.Visible = False
        '
        'ImagePictureBox
        '
        Me.ImagePictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ImagePictureBox.Location = New System.Drawing.Point(765, 3)
        Me.ImagePictureBox.Name = "ImagePictureBox"
        Me.ImagePictureBox.Size = New System.Drawing.Size(169, 135)
        Me.ImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImagePictureBox.TabIndex = 132
        Me.ImagePictureBox.TabStop = False
        '
        'txttwe_impactfurtherinfo
        '
        Me.txttwe_impactfurtherinfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.txttwe_impactfurtherinfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttwe_impactfurtherinfo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttwe_impactfurtherinfo.ForeColor = System.Drawing.Color.Black
        Me.txttwe_impactfurtherinfo.Location = New System.Drawing.Point(1, 3)
        Me.txttwe_impactfurtherinfo.Multiline = True
        Me.txttwe_impactfurtherinfo.Name = "txttwe_impactfurtherinfo"
        Me.txttwe_impactfurtherinfo.ReadOnly = True
        Me.txttwe_impactfurtherinfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txttwe_impactfurtherinfo.Size = New System.Drawing.Size(758, 135)
        Me.txttwe_impactfurtherinfo.TabIndex = 12
        '
        'Cmb_Filter_Period
        '
        Me.Cmb_Filter_Period.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Period.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Period.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Period.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Period.FormattingEnabled = True
        Me.Cmb_Filter_Period.Location = New System.Drawing.Point(6, 5)
        Me.Cmb_Filter_Period.Name = "Cmb_Filter_Period"
        Me.Cmb_Filter_Period.Size = New System.Drawing.Size(56, 21)
        Me.Cmb_Filter_Period.TabIndex = 0
        '
        'Cmb_Filter_Category
        '
        Me.Cmb_Filter_Category.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Category.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Category.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Category.FormattingEnabled = True
        Me.Cmb_Filter_Category.Location = New System.Drawing.Point(209, 5)
        Me.Cmb_Filter_Category.Name = "Cmb_Filter_Category"
        Me.Cmb_Filter_Category.Size = New System.Drawing.Size(65, 21)
        Me.Cmb_Filter_Category.TabIndex = 2
        '
        'Cmb_Filter_Job
        '
        Me.Cmb_Filter_Job.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Job.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Job.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Job.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Job.FormattingEnabled = True
        Me.Cmb_Filter_Job.Location = New System.Drawing.Point(275, 5)
        Me.Cmb_Filter_Job.Name = "Cmb_Filter_Job"
        Me.Cmb_Filter_Job.Size = New System.Drawing.Size(58, 21)
        Me.Cmb_Filter_Job.TabIndex = 6
        '
        'Cmb_Filter_Nature
        '
        Me.Cmb_Filter_Nature.BackColor = System.Drawing.Color.White
        Me.Cmb_Filter_Nature.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Filter_Nature.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Filter_Nature.ForeColor = System.Drawing.Color.Black
        Me.Cmb_Filter_Nature.FormattingEnabled = True
        Me.Cmb_Filter_Nature.Location = New System.Drawing.Point(824, 5)
        Me.Cmb_Filter_Nature.Name = "Cmb_Filter_Nature"
        Me.Cmb_Filter_Nature.Size = New System.Drawing.Size(100, 21)
        Me.Cmb_Filter_Nature.TabIndex = 8
        '
        'PeriodColumn
        '
        Me.PeriodColumn.DataPropertyName = "twe_per"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PeriodColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.PeriodColumn.HeaderText = "Period"
        Me.PeriodColumn.Name = "PeriodColumn"
        Me.PeriodColumn.ReadOnly = True
        Me.PeriodColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PeriodColumn.Width = 55
        '
        'per_status
        '
        Me.per_status.DataPropertyName = "per_status"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status.DefaultCellStyle = DataGridViewCellStyle10
        Me.per_status.HeaderText = "Status"
        Me.per_status.Name = "per_status"
        Me.per_status.ReadOnly = True
        Me.per_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status.Width = 80
        '
        'YearQuarterColumn
        '
        Me.YearQuarterColumn.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.YearQuarterColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.YearQuarterColumn.HeaderText = "Year/qtr"
        Me.YearQuarterColumn.Name = "YearQuarterColumn"
        Me.YearQuarterColumn.ReadOnly = True
        Me.YearQuarterColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.YearQuarterColumn.Width = 70
        '
        'twe_impactcat
        '
        Me.twe_impactcat.DataPropertyName = "twe_impactcat"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.twe_impactcat.DefaultCellStyle = DataGridViewCellStyle4
        Me.twe_impactcat.HeaderText = "Category"
        Me.twe_impactcat.Name = "twe_impactcat"
        Me.twe_impactcat.ReadOnly = True
        Me.twe_impactcat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.twe_impactcat.Width = 65
        '
        'JobColumn
        '
        Me.JobColumn.DataPropertyName = "joo_jobnum"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "###"
        Me.JobColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.JobColumn.HeaderText = "Job"
        Me.JobColumn.Name = "JobColumn"
        Me.JobColumn.ReadOnly = True
        Me.JobColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JobColumn.Width = 55
        '
        'twe_impactdetail
        '
        Me.twe_impactdetail.DataPropertyName = "twe_impactdetail"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.twe_impactdetail.DefaultCellStyle = DataGridViewCellStyle8
        Me.twe_impactdetail.HeaderText = "Description"
        Me.twe_impactdetail.Name = "twe_impactdetail"
        Me.twe_impactdetail.ReadOnly = True
        Me.twe_impactdetail.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.twe_impactdetail.Width = 495
        '
        'twe_impactnature
        '
        Me.twe_impactnature.DataPropertyName = "twe_impactnature"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.twe_impactnature.DefaultCellStyle = DataGridViewCellStyle5
        Me.twe_impactnature.HeaderText = "Nature"
        Me.twe_impactnature.Name = "twe_impactnature"
        Me.twe_impactnature.ReadOnly = True
        Me.twe_impactnature.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'twe_impactfurtherinfo
        '
        Me.twe_impactfurtherinfo.DataPropertyName = "twe_impactfurtherinfo"
        Me.twe_impactfurtherinfo.HeaderText = "Further information"
        Me.twe_impactfurtherinfo.Name = "twe_impactfurtherinfo"
        Me.twe_impactfurtherinfo.ReadOnly = True
        Me.twe_impactfurtherinfo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.twe_impactfurtherinfo.Visible = False
        '
        'img_id
        '
        Me.img_id.DataPropertyName = "img_id"
        Me.img_id.HeaderText = "Image Id"
        Me.img_id.Name = "img_id"
        Me.img_id.ReadOnly = True
        Me.img_id.Visible = False
        '
        'WorldEventsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(954, 673)
        Me.Controls.Add(Me.Cmb_Filter_Nature)
        Me.Controls.Add(Me.Cmb_Filter_Job)
        Me.Controls.Add(Me.Cmb_Filter_Category)
        Me.Controls.Add(Me.Cmb_Filter_Period)
        Me.Controls.Add(Me.Pan_Details)
        Me.Controls.Add(Me.Dgv_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "WorldEventsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "World events"
        CType(Me.Bindingsource_twe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Details.ResumeLayout(False)
        Me.Pan_Details.PerformLayout()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bindingsource_twe As System.Windows.Forms.BindingSource
    Friend WithEvents Dgv_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Pan_Details As System.Windows.Forms.Panel
    Friend WithEvents txttwe_impactfurtherinfo As System.Windows.Forms.TextBox
    Friend WithEvents ImagePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Cmb_Filter_Period As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Category As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Job As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Filter_Nature As System.Windows.Forms.ComboBox
    Friend WithEvents PeriodColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearQuarterColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents twe_impactcat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JobColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents twe_impactdetail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents twe_impactnature As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents twe_impactfurtherinfo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents img_id As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
