<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaGrad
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_current = New System.Windows.Forms.Label()
        Me.lbl_scale_1 = New System.Windows.Forms.Label()
        Me.Dgv_Grades_1 = New System.Windows.Forms.DataGridView()
        Me.ad_range_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_grade_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbl_scale_2 = New System.Windows.Forms.Label()
        Me.Dgv_Grades_2 = New System.Windows.Forms.DataGridView()
        Me.ad_range_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_grade_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Dgv_Grades_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_Grades_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_current
        '
        Me.lbl_current.AutoSize = True
        Me.lbl_current.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_current.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_current.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_current.Location = New System.Drawing.Point(15, 9)
        Me.lbl_current.Name = "lbl_current"
        Me.lbl_current.Size = New System.Drawing.Size(70, 13)
        Me.lbl_current.TabIndex = 54
        Me.lbl_current.Text = "GRADINGS"
        Me.lbl_current.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_scale_1
        '
        Me.lbl_scale_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.lbl_scale_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_scale_1.ForeColor = System.Drawing.Color.White
        Me.lbl_scale_1.Location = New System.Drawing.Point(5, 30)
        Me.lbl_scale_1.Name = "lbl_scale_1"
        Me.lbl_scale_1.Size = New System.Drawing.Size(390, 17)
        Me.lbl_scale_1.TabIndex = 55
        Me.lbl_scale_1.Text = "Scale"
        Me.lbl_scale_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Grades_1
        '
        Me.Dgv_Grades_1.AllowUserToAddRows = False
        Me.Dgv_Grades_1.AllowUserToDeleteRows = False
        Me.Dgv_Grades_1.AllowUserToResizeColumns = False
        Me.Dgv_Grades_1.AllowUserToResizeRows = False
        Me.Dgv_Grades_1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Grades_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Grades_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv_Grades_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Grades_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ad_range_1, Me.ad_grade_1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Grades_1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgv_Grades_1.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Grades_1.Location = New System.Drawing.Point(5, 50)
        Me.Dgv_Grades_1.MultiSelect = False
        Me.Dgv_Grades_1.Name = "Dgv_Grades_1"
        Me.Dgv_Grades_1.ReadOnly = True
        Me.Dgv_Grades_1.RowHeadersVisible = False
        Me.Dgv_Grades_1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Grades_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Grades_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Grades_1.Size = New System.Drawing.Size(390, 360)
        Me.Dgv_Grades_1.TabIndex = 56
        '
        'ad_range_1
        '
        Me.ad_range_1.HeaderText = "Range"
        Me.ad_range_1.Name = "ad_range_1"
        Me.ad_range_1.ReadOnly = True
        Me.ad_range_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_range_1.Width = 170
        '
        'ad_grade_1
        '
        Me.ad_grade_1.HeaderText = "Grade"
        Me.ad_grade_1.Name = "ad_grade_1"
        Me.ad_grade_1.ReadOnly = True
        Me.ad_grade_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_grade_1.Width = 200
        '
        'lbl_scale_2
        '
        Me.lbl_scale_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.lbl_scale_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_scale_2.ForeColor = System.Drawing.Color.White
        Me.lbl_scale_2.Location = New System.Drawing.Point(405, 30)
        Me.lbl_scale_2.Name = "lbl_scale_2"
        Me.lbl_scale_2.Size = New System.Drawing.Size(390, 17)
        Me.lbl_scale_2.TabIndex = 57
        Me.lbl_scale_2.Text = "Scale"
        Me.lbl_scale_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Grades_2
        '
        Me.Dgv_Grades_2.AllowUserToAddRows = False
        Me.Dgv_Grades_2.AllowUserToDeleteRows = False
        Me.Dgv_Grades_2.AllowUserToResizeColumns = False
        Me.Dgv_Grades_2.AllowUserToResizeRows = False
        Me.Dgv_Grades_2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Grades_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Grades_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgv_Grades_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Grades_2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ad_range_2, Me.ad_grade_2})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Grades_2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dgv_Grades_2.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Grades_2.Location = New System.Drawing.Point(405, 50)
        Me.Dgv_Grades_2.MultiSelect = False
        Me.Dgv_Grades_2.Name = "Dgv_Grades_2"
        Me.Dgv_Grades_2.ReadOnly = True
        Me.Dgv_Grades_2.RowHeadersVisible = False
        Me.Dgv_Grades_2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Grades_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dgv_Grades_2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Grades_2.Size = New System.Drawing.Size(390, 360)
        Me.Dgv_Grades_2.TabIndex = 58
        '
        'ad_range_2
        '
        Me.ad_range_2.HeaderText = "Range"
        Me.ad_range_2.Name = "ad_range_2"
        Me.ad_range_2.ReadOnly = True
        Me.ad_range_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_range_2.Width = 170
        '
        'ad_grade_2
        '
        Me.ad_grade_2.HeaderText = "Grade"
        Me.ad_grade_2.Name = "ad_grade_2"
        Me.ad_grade_2.ReadOnly = True
        Me.ad_grade_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_grade_2.Width = 200
        '
        'EiFrmTemAnaGrad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 416)
        Me.Controls.Add(Me.Dgv_Grades_2)
        Me.Controls.Add(Me.lbl_scale_2)
        Me.Controls.Add(Me.Dgv_Grades_1)
        Me.Controls.Add(Me.lbl_scale_1)
        Me.Controls.Add(Me.lbl_current)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaGrad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gradings"
        CType(Me.Dgv_Grades_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_Grades_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_current As System.Windows.Forms.Label
    Friend WithEvents lbl_scale_1 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Grades_1 As System.Windows.Forms.DataGridView
    Friend WithEvents ad_range_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_grade_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_scale_2 As System.Windows.Forms.Label
    Friend WithEvents Dgv_Grades_2 As System.Windows.Forms.DataGridView
    Friend WithEvents ad_range_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_grade_2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
