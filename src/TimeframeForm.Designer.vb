<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemIiTf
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemIiTf))
        Me.Bindingsource_Tf = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.per_per = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.per_yearqtr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_curper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_whoisincharge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ad_rivalcompforwork = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Menu_Main = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Help_Som = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Bindingsource_Tf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bindingsource_Tf
        '
        Me.Bindingsource_Tf.AllowNew = False
        Me.Bindingsource_Tf.Sort = ""
        '
        'DGV_Results
        '
        Me.DGV_Results.AllowUserToAddRows = False
        Me.DGV_Results.AllowUserToDeleteRows = False
        Me.DGV_Results.AllowUserToResizeColumns = False
        Me.DGV_Results.AllowUserToResizeRows = False
        Me.DGV_Results.AutoGenerateColumns = False
        Me.DGV_Results.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.per_per, Me.per_status, Me.per_yearqtr, Me.ad_curper, Me.ad_whoisincharge, Me.ad_rivalcompforwork})
        Me.DGV_Results.DataSource = Me.Bindingsource_Tf
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Results.Enabled = False
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(5, 47)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(730, 476)
        Me.DGV_Results.TabIndex = 126
        '
        'per_per
        '
        Me.per_per.DataPropertyName = "per_per"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.per_per.DefaultCellStyle = DataGridViewCellStyle3
        Me.per_per.HeaderText = "Period"
        Me.per_per.Name = "per_per"
        Me.per_per.ReadOnly = True
        Me.per_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_per.Width = 45
        '
        'per_status
        '
        Me.per_status.DataPropertyName = "per_status"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_status.DefaultCellStyle = DataGridViewCellStyle4
        Me.per_status.HeaderText = "Status"
        Me.per_status.Name = "per_status"
        Me.per_status.ReadOnly = True
        Me.per_status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_status.Width = 80
        '
        'per_yearqtr
        '
        Me.per_yearqtr.DataPropertyName = "per_yearqtr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.per_yearqtr.DefaultCellStyle = DataGridViewCellStyle5
        Me.per_yearqtr.HeaderText = "Year/qtr"
        Me.per_yearqtr.Name = "per_yearqtr"
        Me.per_yearqtr.ReadOnly = True
        Me.per_yearqtr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.per_yearqtr.Width = 70
        '
        'ad_curper
        '
        Me.ad_curper.DataPropertyName = "ad_curper"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_curper.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_curper.HeaderText = "Current period"
        Me.ad_curper.Name = "ad_curper"
        Me.ad_curper.ReadOnly = True
        Me.ad_curper.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ad_whoisincharge
        '
        Me.ad_whoisincharge.DataPropertyName = "ad_whoisincharge"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_whoisincharge.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_whoisincharge.HeaderText = "Who is in charge"
        Me.ad_whoisincharge.Name = "ad_whoisincharge"
        Me.ad_whoisincharge.ReadOnly = True
        Me.ad_whoisincharge.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_whoisincharge.Width = 200
        '
        'ad_rivalcompforwork
        '
        Me.ad_rivalcompforwork.DataPropertyName = "ad_rivalcompforwork"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_rivalcompforwork.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_rivalcompforwork.HeaderText = "Rival competition for work"
        Me.ad_rivalcompforwork.Name = "ad_rivalcompforwork"
        Me.ad_rivalcompforwork.ReadOnly = True
        Me.ad_rivalcompforwork.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_rivalcompforwork.Width = 230
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(201, 31)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(299, 15)
        Me.Label16.TabIndex = 130
        Me.Label16.Text = "Company information"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(501, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 15)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "Industry information"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Menu_Main
        '
        Me.Menu_Main.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Help})
        Me.Menu_Main.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Main.Name = "Menu_Main"
        Me.Menu_Main.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.Menu_Main.Size = New System.Drawing.Size(743, 24)
        Me.Menu_Main.TabIndex = 132
        Me.Menu_Main.Text = "MenuStrip1"
        '
        'Mnu_Help
        '
        Me.Mnu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Help_Som})
        Me.Mnu_Help.Name = "Mnu_Help"
        Me.Mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Mnu_Help.Text = "Help"
        '
        'Mnu_Help_Som
        '
        Me.Mnu_Help_Som.Name = "Mnu_Help_Som"
        Me.Mnu_Help_Som.Size = New System.Drawing.Size(230, 22)
        Me.Mnu_Help_Som.Text = "The stages of management"
        '
        'TimeframeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(743, 531)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DGV_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "TimeframeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Timeframe"
        CType(Me.Bindingsource_Tf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tf As System.Windows.Forms.BindingSource
    Friend WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents per_per As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents per_yearqtr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_curper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_whoisincharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad_rivalcompforwork As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Menu_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Help_Som As System.Windows.Forms.ToolStripMenuItem
End Class
