Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemIiMt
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemIiMt))
        Me.lbl_choice_cli = New System.Windows.Forms.Label()
        Me.lbl_choice_sec = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Pan_Sec = New System.Windows.Forms.Panel()
        Me.lbl_sec_ai = New System.Windows.Forms.Label()
        Me.DGV_Sec = New System.Windows.Forms.DataGridView()
        Me.Chart_Sec = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LB_Sec_Cou = New System.Windows.Forms.ListBox()
        Me.LB_Sec_Type = New System.Windows.Forms.ListBox()
        Me.Pan_Cli = New System.Windows.Forms.Panel()
        Me.DGV_Cli = New System.Windows.Forms.DataGridView()
        Me.LB_Cli_Cou = New System.Windows.Forms.ListBox()
        Me.LB_Cli_Type = New System.Windows.Forms.ListBox()
        Me.Pan_Sec.SuspendLayout()
        CType(Me.DGV_Sec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_Sec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Cli.SuspendLayout()
        CType(Me.DGV_Cli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_choice_cli
        '
        Me.lbl_choice_cli.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_cli.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_cli.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_cli.Location = New System.Drawing.Point(171, 9)
        Me.lbl_choice_cli.Name = "lbl_choice_cli"
        Me.lbl_choice_cli.Size = New System.Drawing.Size(160, 18)
        Me.lbl_choice_cli.TabIndex = 2
        Me.lbl_choice_cli.Text = "BY CLIENT"
        Me.lbl_choice_cli.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_cli.UseMnemonic = False
        '
        'lbl_choice_sec
        '
        Me.lbl_choice_sec.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl_choice_sec.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_choice_sec.ForeColor = System.Drawing.Color.Black
        Me.lbl_choice_sec.Location = New System.Drawing.Point(5, 9)
        Me.lbl_choice_sec.Name = "lbl_choice_sec"
        Me.lbl_choice_sec.Size = New System.Drawing.Size(160, 18)
        Me.lbl_choice_sec.TabIndex = 0
        Me.lbl_choice_sec.Text = "BY SECTOR"
        Me.lbl_choice_sec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_choice_sec.UseMnemonic = False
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
        'Pan_Sec
        '
        Me.Pan_Sec.Controls.Add(Me.lbl_sec_ai)
        Me.Pan_Sec.Controls.Add(Me.DGV_Sec)
        Me.Pan_Sec.Controls.Add(Me.Chart_Sec)
        Me.Pan_Sec.Controls.Add(Me.LB_Sec_Cou)
        Me.Pan_Sec.Controls.Add(Me.LB_Sec_Type)
        Me.Pan_Sec.Controls.Add(Me.ListBox3)
        Me.Pan_Sec.Controls.Add(Me.ListBox4)
        Me.Pan_Sec.Location = New System.Drawing.Point(5, 35)
        Me.Pan_Sec.Name = "Pan_Sec"
        Me.Pan_Sec.Size = New System.Drawing.Size(982, 615)
        Me.Pan_Sec.TabIndex = 141
        '
        'lbl_sec_ai
        '
        Me.lbl_sec_ai.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sec_ai.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_sec_ai.Location = New System.Drawing.Point(281, 3)
        Me.lbl_sec_ai.Name = "lbl_sec_ai"
        Me.lbl_sec_ai.Size = New System.Drawing.Size(697, 39)
        Me.lbl_sec_ai.TabIndex = 299
        Me.lbl_sec_ai.Text = "Additional information"
        Me.lbl_sec_ai.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DGV_Sec
        '
        Me.DGV_Sec.AllowUserToAddRows = False
        Me.DGV_Sec.AllowUserToDeleteRows = False
        Me.DGV_Sec.AllowUserToResizeColumns = False
        Me.DGV_Sec.AllowUserToResizeRows = False
        Me.DGV_Sec.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Sec.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Sec.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DGV_Sec.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Sec.ColumnHeadersVisible = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Sec.DefaultCellStyle = DataGridViewCellStyle16
        Me.DGV_Sec.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Sec.Location = New System.Drawing.Point(3, 420)
        Me.DGV_Sec.MultiSelect = False
        Me.DGV_Sec.Name = "DGV_Sec"
        Me.DGV_Sec.ReadOnly = True
        Me.DGV_Sec.RowHeadersVisible = False
        Me.DGV_Sec.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Sec.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DGV_Sec.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Sec.Size = New System.Drawing.Size(975, 190)
        Me.DGV_Sec.TabIndex = 8
        '
        'Chart_Sec
        '
        ChartArea3.Name = "Marketing"
        Me.Chart_Sec.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        Me.Chart_Sec.Legends.Add(Legend3)
        Me.Chart_Sec.Location = New System.Drawing.Point(3, 61)
        Me.Chart_Sec.Name = "Chart_Sec"
        Series3.ChartArea = "Marketing"
        Series3.Legend = "Legend1"
        Series3.Name = "Series1"
        Me.Chart_Sec.Series.Add(Series3)
        Me.Chart_Sec.Size = New System.Drawing.Size(975, 355)
        Me.Chart_Sec.TabIndex = 298
        Me.Chart_Sec.Text = "Chart1"
        '
        'LB_Sec_Cou
        '
        Me.LB_Sec_Cou.BackColor = System.Drawing.Color.White
        Me.LB_Sec_Cou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Sec_Cou.ForeColor = System.Drawing.Color.Black
        Me.LB_Sec_Cou.FormattingEnabled = True
        Me.LB_Sec_Cou.Items.AddRange(New Object() {"All countries", "UK only", "Overseas only"})
        Me.LB_Sec_Cou.Location = New System.Drawing.Point(142, 3)
        Me.LB_Sec_Cou.Name = "LB_Sec_Cou"
        Me.LB_Sec_Cou.Size = New System.Drawing.Size(133, 39)
        Me.LB_Sec_Cou.TabIndex = 6
        '
        'LB_Sec_Type
        '
        Me.LB_Sec_Type.BackColor = System.Drawing.Color.White
        Me.LB_Sec_Type.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Sec_Type.ForeColor = System.Drawing.Color.Black
        Me.LB_Sec_Type.FormattingEnabled = True
        Me.LB_Sec_Type.Items.AddRange(New Object() {"Amount of work", "% of the market", "Number of jobs", "Exposure to risk"})
        Me.LB_Sec_Type.Location = New System.Drawing.Point(3, 3)
        Me.LB_Sec_Type.Name = "LB_Sec_Type"
        Me.LB_Sec_Type.Size = New System.Drawing.Size(133, 52)
        Me.LB_Sec_Type.TabIndex = 4
        '
        'Pan_Cli
        '
        Me.Pan_Cli.Controls.Add(Me.DGV_Cli)
        Me.Pan_Cli.Controls.Add(Me.LB_Cli_Cou)
        Me.Pan_Cli.Controls.Add(Me.LB_Cli_Type)
        Me.Pan_Cli.Location = New System.Drawing.Point(5, 35)
        Me.Pan_Cli.Name = "Pan_Cli"
        Me.Pan_Cli.Size = New System.Drawing.Size(982, 615)
        Me.Pan_Cli.TabIndex = 142
        '
        'DGV_Cli
        '
        Me.DGV_Cli.AllowUserToAddRows = False
        Me.DGV_Cli.AllowUserToDeleteRows = False
        Me.DGV_Cli.AllowUserToResizeColumns = False
        Me.DGV_Cli.AllowUserToResizeRows = False
        Me.DGV_Cli.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Cli.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Cli.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV_Cli.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Cli.ColumnHeadersVisible = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Cli.DefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_Cli.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Cli.Location = New System.Drawing.Point(4, 88)
        Me.DGV_Cli.MultiSelect = False
        Me.DGV_Cli.Name = "DGV_Cli"
        Me.DGV_Cli.ReadOnly = True
        Me.DGV_Cli.RowHeadersVisible = False
        Me.DGV_Cli.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Cli.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Cli.Size = New System.Drawing.Size(975, 523)
        Me.DGV_Cli.TabIndex = 14
        '
        'LB_Cli_Cou
        '
        Me.LB_Cli_Cou.BackColor = System.Drawing.Color.White
        Me.LB_Cli_Cou.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Cli_Cou.ForeColor = System.Drawing.Color.Black
        Me.LB_Cli_Cou.FormattingEnabled = True
        Me.LB_Cli_Cou.Items.AddRange(New Object() {"All countries", "UK only", "Overseas only"})
        Me.LB_Cli_Cou.Location = New System.Drawing.Point(163, 3)
        Me.LB_Cli_Cou.Name = "LB_Cli_Cou"
        Me.LB_Cli_Cou.Size = New System.Drawing.Size(133, 39)
        Me.LB_Cli_Cou.TabIndex = 12
        '
        'LB_Cli_Type
        '
        Me.LB_Cli_Type.BackColor = System.Drawing.Color.White
        Me.LB_Cli_Type.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Cli_Type.ForeColor = System.Drawing.Color.Black
        Me.LB_Cli_Type.FormattingEnabled = True
        Me.LB_Cli_Type.Items.AddRange(New Object() {"All sectors", "Industrial", "Building and Commercial", "Transport", "Energy", "Water and Sewage"})
        Me.LB_Cli_Type.Location = New System.Drawing.Point(6, 3)
        Me.LB_Cli_Type.Name = "LB_Cli_Type"
        Me.LB_Cli_Type.Size = New System.Drawing.Size(151, 78)
        Me.LB_Cli_Type.TabIndex = 10
        '
        'MarketTrendForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_choice_cli)
        Me.Controls.Add(Me.lbl_choice_sec)
        Me.Controls.Add(Me.Pan_Sec)
        Me.Controls.Add(Me.Pan_Cli)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "MarketTrendForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Market trend"
        Me.Pan_Sec.ResumeLayout(False)
        CType(Me.DGV_Sec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_Sec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Cli.ResumeLayout(False)
        CType(Me.DGV_Cli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_choice_cli As System.Windows.Forms.Label
    Friend WithEvents lbl_choice_sec As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Pan_Sec As System.Windows.Forms.Panel
    Friend WithEvents lbl_sec_ai As System.Windows.Forms.Label
    Friend WithEvents DGV_Sec As System.Windows.Forms.DataGridView
    Friend WithEvents Chart_Sec As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LB_Sec_Cou As System.Windows.Forms.ListBox
    Friend WithEvents LB_Sec_Type As System.Windows.Forms.ListBox
    Friend WithEvents Pan_Cli As System.Windows.Forms.Panel
    Friend WithEvents DGV_Cli As System.Windows.Forms.DataGridView
    Friend WithEvents LB_Cli_Cou As System.Windows.Forms.ListBox
    Friend WithEvents LB_Cli_Type As System.Windows.Forms.ListBox
End Class
