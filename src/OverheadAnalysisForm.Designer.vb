<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDOvh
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDOvh))
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.tsfo_ovhdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhcompnumnew = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhcompnumpayoff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhcompnumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhagennumstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalstaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhcompstaffcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhcomprecruittraincost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhcomppayoffcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tsfo_ovhagencost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalcost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bindingsource_Tsfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbltsf_proccost = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lbltsf_ilpcost = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbltsf_ipmpcost = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbltsf_eprcost = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbltsf_overheadcost = New System.Windows.Forms.Label()
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bindingsource_Tsfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Results.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tsfo_ovhdesc, Me.tsfo_ovhcompnumnew, Me.tsfo_ovhcompnumpayoff, Me.tsfo_ovhcompnumstaff, Me.tsfo_ovhagennumstaff, Me.totalstaff, Me.tsfo_ovhcompstaffcost, Me.tsfo_ovhcomprecruittraincost, Me.tsfo_ovhcomppayoffcost, Me.tsfo_ovhagencost, Me.totalcost})
        Me.DGV_Results.DataSource = Me.Bindingsource_Tsfo
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle20
        Me.DGV_Results.Enabled = False
        Me.DGV_Results.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Results.Location = New System.Drawing.Point(12, 66)
        Me.DGV_Results.MultiSelect = False
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = True
        Me.DGV_Results.RowHeadersVisible = False
        Me.DGV_Results.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Results.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.Size = New System.Drawing.Size(707, 112)
        Me.DGV_Results.TabIndex = 92
        '
        'tsfo_ovhdesc
        '
        Me.tsfo_ovhdesc.DataPropertyName = "tsfo_ovhdesc"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsfo_ovhdesc.DefaultCellStyle = DataGridViewCellStyle12
        Me.tsfo_ovhdesc.HeaderText = "Department"
        Me.tsfo_ovhdesc.Name = "tsfo_ovhdesc"
        Me.tsfo_ovhdesc.ReadOnly = True
        Me.tsfo_ovhdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tsfo_ovhcompnumnew
        '
        Me.tsfo_ovhcompnumnew.DataPropertyName = "tsfo_ovhcompnumnew"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsfo_ovhcompnumnew.DefaultCellStyle = DataGridViewCellStyle13
        Me.tsfo_ovhcompnumnew.HeaderText = "New"
        Me.tsfo_ovhcompnumnew.Name = "tsfo_ovhcompnumnew"
        Me.tsfo_ovhcompnumnew.ReadOnly = True
        Me.tsfo_ovhcompnumnew.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhcompnumnew.Width = 60
        '
        'tsfo_ovhcompnumpayoff
        '
        Me.tsfo_ovhcompnumpayoff.DataPropertyName = "tsfo_ovhcompnumpayoff"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsfo_ovhcompnumpayoff.DefaultCellStyle = DataGridViewCellStyle14
        Me.tsfo_ovhcompnumpayoff.HeaderText = "Paid off"
        Me.tsfo_ovhcompnumpayoff.Name = "tsfo_ovhcompnumpayoff"
        Me.tsfo_ovhcompnumpayoff.ReadOnly = True
        Me.tsfo_ovhcompnumpayoff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhcompnumpayoff.Width = 60
        '
        'tsfo_ovhcompnumstaff
        '
        Me.tsfo_ovhcompnumstaff.DataPropertyName = "tsfo_ovhcompnumstaff"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsfo_ovhcompnumstaff.DefaultCellStyle = DataGridViewCellStyle15
        Me.tsfo_ovhcompnumstaff.HeaderText = "Own"
        Me.tsfo_ovhcompnumstaff.Name = "tsfo_ovhcompnumstaff"
        Me.tsfo_ovhcompnumstaff.ReadOnly = True
        Me.tsfo_ovhcompnumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhcompnumstaff.Width = 60
        '
        'tsfo_ovhagennumstaff
        '
        Me.tsfo_ovhagennumstaff.DataPropertyName = "tsfo_ovhagennumstaff"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.tsfo_ovhagennumstaff.DefaultCellStyle = DataGridViewCellStyle16
        Me.tsfo_ovhagennumstaff.HeaderText = "Agency"
        Me.tsfo_ovhagennumstaff.Name = "tsfo_ovhagennumstaff"
        Me.tsfo_ovhagennumstaff.ReadOnly = True
        Me.tsfo_ovhagennumstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhagennumstaff.Width = 60
        '
        'totalstaff
        '
        Me.totalstaff.DataPropertyName = "totalstaff"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.totalstaff.DefaultCellStyle = DataGridViewCellStyle17
        Me.totalstaff.HeaderText = "Total"
        Me.totalstaff.Name = "totalstaff"
        Me.totalstaff.ReadOnly = True
        Me.totalstaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.totalstaff.Width = 60
        '
        'tsfo_ovhcompstaffcost
        '
        Me.tsfo_ovhcompstaffcost.DataPropertyName = "tsfo_ovhcompstaffcost"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "###,##0"
        Me.tsfo_ovhcompstaffcost.DefaultCellStyle = DataGridViewCellStyle18
        Me.tsfo_ovhcompstaffcost.HeaderText = "Salaries"
        Me.tsfo_ovhcompstaffcost.Name = "tsfo_ovhcompstaffcost"
        Me.tsfo_ovhcompstaffcost.ReadOnly = True
        Me.tsfo_ovhcompstaffcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhcompstaffcost.Width = 60
        '
        'tsfo_ovhcomprecruittraincost
        '
        Me.tsfo_ovhcomprecruittraincost.DataPropertyName = "tsfo_ovhcomprecruittraincost"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "###,##0"
        Me.tsfo_ovhcomprecruittraincost.DefaultCellStyle = DataGridViewCellStyle19
        Me.tsfo_ovhcomprecruittraincost.HeaderText = "Recruit"
        Me.tsfo_ovhcomprecruittraincost.Name = "tsfo_ovhcomprecruittraincost"
        Me.tsfo_ovhcomprecruittraincost.ReadOnly = True
        Me.tsfo_ovhcomprecruittraincost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhcomprecruittraincost.Width = 60
        '
        'tsfo_ovhcomppayoffcost
        '
        Me.tsfo_ovhcomppayoffcost.DataPropertyName = "tsfo_ovhcomppayoffcost"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "###,##0"
        Me.tsfo_ovhcomppayoffcost.DefaultCellStyle = DataGridViewCellStyle1
        Me.tsfo_ovhcomppayoffcost.HeaderText = "Payoffs"
        Me.tsfo_ovhcomppayoffcost.Name = "tsfo_ovhcomppayoffcost"
        Me.tsfo_ovhcomppayoffcost.ReadOnly = True
        Me.tsfo_ovhcomppayoffcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhcomppayoffcost.Width = 60
        '
        'tsfo_ovhagencost
        '
        Me.tsfo_ovhagencost.DataPropertyName = "tsfo_ovhagencost"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "###,##0"
        Me.tsfo_ovhagencost.DefaultCellStyle = DataGridViewCellStyle2
        Me.tsfo_ovhagencost.HeaderText = "Agency"
        Me.tsfo_ovhagencost.Name = "tsfo_ovhagencost"
        Me.tsfo_ovhagencost.ReadOnly = True
        Me.tsfo_ovhagencost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tsfo_ovhagencost.Width = 60
        '
        'totalcost
        '
        Me.totalcost.DataPropertyName = "totalcost"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "###,##0"
        Me.totalcost.DefaultCellStyle = DataGridViewCellStyle3
        Me.totalcost.HeaderText = "Total"
        Me.totalcost.Name = "totalcost"
        Me.totalcost.ReadOnly = True
        Me.totalcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.totalcost.Width = 60
        '
        'Bindingsource_Tsfo
        '
        Me.Bindingsource_Tsfo.AllowNew = False
        Me.Bindingsource_Tsfo.Sort = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(113, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(179, 15)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Company staff"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(113, 35)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(299, 15)
        Me.Label43.TabIndex = 118
        Me.Label43.Text = "Staffing levels"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(327, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(171, 16)
        Me.Label36.TabIndex = 168
        Me.Label36.Text = "DEPARTMENTAL COSTS"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(413, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(299, 15)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "Period costs"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(413, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 15)
        Me.Label2.TabIndex = 170
        Me.Label2.Text = "Company staff"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(501, 197)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 16)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "NON DEPARTMENTAL"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_proccost
        '
        Me.lbltsf_proccost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_proccost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_proccost.Location = New System.Drawing.Point(653, 220)
        Me.lbltsf_proccost.Name = "lbltsf_proccost"
        Me.lbltsf_proccost.Size = New System.Drawing.Size(60, 15)
        Me.lbltsf_proccost.TabIndex = 295
        Me.lbltsf_proccost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_proccost.UseMnemonic = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(549, 220)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(98, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Cost of bidding:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_ilpcost
        '
        Me.lbltsf_ilpcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_ilpcost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_ilpcost.Location = New System.Drawing.Point(653, 239)
        Me.lbltsf_ilpcost.Name = "lbltsf_ilpcost"
        Me.lbltsf_ilpcost.Size = New System.Drawing.Size(60, 15)
        Me.lbltsf_ilpcost.TabIndex = 297
        Me.lbltsf_ilpcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_ilpcost.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(545, 239)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 296
        Me.Label5.Text = "Idle labour pool:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_ipmpcost
        '
        Me.lbltsf_ipmpcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_ipmpcost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_ipmpcost.Location = New System.Drawing.Point(653, 258)
        Me.lbltsf_ipmpcost.Name = "lbltsf_ipmpcost"
        Me.lbltsf_ipmpcost.Size = New System.Drawing.Size(60, 15)
        Me.lbltsf_ipmpcost.TabIndex = 299
        Me.lbltsf_ipmpcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_ipmpcost.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(486, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 13)
        Me.Label6.TabIndex = 298
        Me.Label6.Text = "Idle project manager pool:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_eprcost
        '
        Me.lbltsf_eprcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_eprcost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_eprcost.Location = New System.Drawing.Point(653, 277)
        Me.lbltsf_eprcost.Name = "lbltsf_eprcost"
        Me.lbltsf_eprcost.Size = New System.Drawing.Size(60, 15)
        Me.lbltsf_eprcost.TabIndex = 301
        Me.lbltsf_eprcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_eprcost.UseMnemonic = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(461, 279)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(186, 13)
        Me.Label8.TabIndex = 300
        Me.Label8.Text = "Management consultant report:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_overheadcost
        '
        Me.lbltsf_overheadcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_overheadcost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_overheadcost.Location = New System.Drawing.Point(653, 296)
        Me.lbltsf_overheadcost.Name = "lbltsf_overheadcost"
        Me.lbltsf_overheadcost.Size = New System.Drawing.Size(60, 15)
        Me.lbltsf_overheadcost.TabIndex = 302
        Me.lbltsf_overheadcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_overheadcost.UseMnemonic = False
        '
        'OverheadAnalysisForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(730, 340)
        Me.Controls.Add(Me.lbltsf_overheadcost)
        Me.Controls.Add(Me.lbltsf_eprcost)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbltsf_ipmpcost)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbltsf_ilpcost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbltsf_proccost)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DGV_Results)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "OverheadAnalysisForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Overhead analysis for period XX"
        CType(Me.DGV_Results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tsfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsfo As System.Windows.Forms.BindingSource
    Public WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_proccost As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_ilpcost As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_ipmpcost As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_eprcost As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_overheadcost As System.Windows.Forms.Label
    Friend WithEvents tsfo_ovhdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhcompnumnew As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhcompnumpayoff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhcompnumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhagennumstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalstaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhcompstaffcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhcomprecruittraincost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhcomppayoffcost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsfo_ovhagencost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalcost As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
