<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemAnaJobPerfGra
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaJobPerfGra))
        Me.Btn_Clear_Chart = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CLB_Parameters = New System.Windows.Forms.CheckedListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Pan_Display = New System.Windows.Forms.Panel()
        Me.Chart_Results = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.PICB_Line = New System.Windows.Forms.PictureBox()
        Me.PICB_Bar = New System.Windows.Forms.PictureBox()
        Me.Pan_Display.SuspendLayout()
        CType(Me.Chart_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICB_Line, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PICB_Bar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Clear_Chart
        '
        Me.Btn_Clear_Chart.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Clear_Chart.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Clear_Chart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Clear_Chart.Location = New System.Drawing.Point(928, 74)
        Me.Btn_Clear_Chart.Name = "Btn_Clear_Chart"
        Me.Btn_Clear_Chart.Size = New System.Drawing.Size(55, 20)
        Me.Btn_Clear_Chart.TabIndex = 2
        Me.Btn_Clear_Chart.Text = "Clear"
        Me.Btn_Clear_Chart.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(734, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 15)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "Up to 4 parameters allowed"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CLB_Parameters
        '
        Me.CLB_Parameters.CheckOnClick = True
        Me.CLB_Parameters.ColumnWidth = 210
        Me.CLB_Parameters.ForeColor = System.Drawing.Color.Black
        Me.CLB_Parameters.FormattingEnabled = True
        Me.CLB_Parameters.Items.AddRange(New Object() {"% markup in the bid", "% profit actually made", "Actual profit made", "Ineffective labour used", "Own labour used", "Subcontract labour used", "Risk contingency in bid", "Risk contingency measure", "Risk cost incurred ", "Risk incurred % of contingency", "Project manager choice", "Completion ratio", "Completion bonus/penalty"})
        Me.CLB_Parameters.Location = New System.Drawing.Point(127, 4)
        Me.CLB_Parameters.MultiColumn = True
        Me.CLB_Parameters.Name = "CLB_Parameters"
        Me.CLB_Parameters.Size = New System.Drawing.Size(859, 68)
        Me.CLB_Parameters.TabIndex = 0
        '
        'Pan_Display
        '
        Me.Pan_Display.Controls.Add(Me.Chart_Results)
        Me.Pan_Display.Controls.Add(Me.DGV_Results)
        Me.Pan_Display.Location = New System.Drawing.Point(5, 107)
        Me.Pan_Display.Name = "Pan_Display"
        Me.Pan_Display.Size = New System.Drawing.Size(979, 564)
        Me.Pan_Display.TabIndex = 174
        Me.Pan_Display.Visible = False
        '
        'Chart_Results
        '
        ChartArea1.Name = "Marketing"
        Me.Chart_Results.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart_Results.Legends.Add(Legend1)
        Me.Chart_Results.Location = New System.Drawing.Point(1, -1)
        Me.Chart_Results.Name = "Chart_Results"
        Series1.ChartArea = "Marketing"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Chart_Results.Series.Add(Series1)
        Me.Chart_Results.Size = New System.Drawing.Size(975, 357)
        Me.Chart_Results.TabIndex = 177
        Me.Chart_Results.Text = "Chart1"
        '
        'DGV_Results
        '
        Me.DGV_Results.AllowUserToAddRows = False
        Me.DGV_Results.AllowUserToDeleteRows = False
        Me.DGV_Results.AllowUserToResizeColumns = False
        Me.DGV_Results.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGV_Results.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Results.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results.ColumnHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(1, 362)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(975, 194)
        Me.DGV_Results.TabIndex = 4
        '
        'PICB_Line
        '
        Me.PICB_Line.Image = CType(resources.GetObject("PICB_Line.Image"), System.Drawing.Image)
        Me.PICB_Line.Location = New System.Drawing.Point(61, 2)
        Me.PICB_Line.Name = "PICB_Line"
        Me.PICB_Line.Size = New System.Drawing.Size(60, 56)
        Me.PICB_Line.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PICB_Line.TabIndex = 172
        Me.PICB_Line.TabStop = False
        '
        'PICB_Bar
        '
        Me.PICB_Bar.Image = CType(resources.GetObject("PICB_Bar.Image"), System.Drawing.Image)
        Me.PICB_Bar.Location = New System.Drawing.Point(5, 2)
        Me.PICB_Bar.Name = "PICB_Bar"
        Me.PICB_Bar.Size = New System.Drawing.Size(59, 56)
        Me.PICB_Bar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PICB_Bar.TabIndex = 171
        Me.PICB_Bar.TabStop = False
        '
        'EiFrmTemAnaJobPerfGra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.CLB_Parameters)
        Me.Controls.Add(Me.Pan_Display)
        Me.Controls.Add(Me.Btn_Clear_Chart)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PICB_Line)
        Me.Controls.Add(Me.PICB_Bar)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemAnaJobPerfGra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Jobs Won Analysis"
        Me.Pan_Display.ResumeLayout(False)
        CType(Me.Chart_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICB_Line, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PICB_Bar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_Clear_Chart As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PICB_Line As System.Windows.Forms.PictureBox
    Friend WithEvents PICB_Bar As System.Windows.Forms.PictureBox
    Friend WithEvents CLB_Parameters As System.Windows.Forms.CheckedListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Pan_Display As System.Windows.Forms.Panel
    Friend WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Chart_Results As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
