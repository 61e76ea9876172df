<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDBc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDBc))
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lbltoj_efflab = New System.Windows.Forms.Label()
        Me.lbl_edc_definition = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbljoo_estbldcostratio = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_bcr_definition = New System.Windows.Forms.Label()
        Me.lbltoj_compratio = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_compratio_definition = New System.Windows.Forms.Label()
        Me.lbltoj_expbldcost = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbltoj_expbldcostaff = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_adjustments = New System.Windows.Forms.Label()
        Me.Pan_Abc = New System.Windows.Forms.Panel()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lbltoj_actbldcost = New System.Windows.Forms.Label()
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pan_Abc.SuspendLayout()
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(87, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(219, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Effective labour on site in the period:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_efflab
        '
        Me.lbltoj_efflab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_efflab.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_efflab.Location = New System.Drawing.Point(336, 9)
        Me.lbltoj_efflab.Name = "lbltoj_efflab"
        Me.lbltoj_efflab.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_efflab.TabIndex = 297
        Me.lbltoj_efflab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_efflab.UseMnemonic = False
        '
        'lbl_edc_definition
        '
        Me.lbl_edc_definition.AutoSize = True
        Me.lbl_edc_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_edc_definition.Location = New System.Drawing.Point(391, 10)
        Me.lbl_edc_definition.Name = "lbl_edc_definition"
        Me.lbl_edc_definition.Size = New System.Drawing.Size(14, 13)
        Me.lbl_edc_definition.TabIndex = 338
        Me.lbl_edc_definition.Text = "x"
        Me.lbl_edc_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(391, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 341
        Me.Label1.Text = "x"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbljoo_estbldcostratio
        '
        Me.lbljoo_estbldcostratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estbldcostratio.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estbldcostratio.Location = New System.Drawing.Point(336, 28)
        Me.lbljoo_estbldcostratio.Name = "lbljoo_estbldcostratio"
        Me.lbljoo_estbldcostratio.Size = New System.Drawing.Size(50, 15)
        Me.lbljoo_estbldcostratio.TabIndex = 340
        Me.lbljoo_estbldcostratio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbljoo_estbldcostratio.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(301, 13)
        Me.Label3.TabIndex = 339
        Me.Label3.Text = "The expected build cost for a labourer each period:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_bcr_definition
        '
        Me.lbl_bcr_definition.AutoSize = True
        Me.lbl_bcr_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_bcr_definition.Location = New System.Drawing.Point(411, 28)
        Me.lbl_bcr_definition.Name = "lbl_bcr_definition"
        Me.lbl_bcr_definition.Size = New System.Drawing.Size(539, 13)
        Me.lbl_bcr_definition.TabIndex = 342
        Me.lbl_bcr_definition.Text = "(the estimated build cost for the job xxx,xxx,xxx / the total planned labour of x" & _
    "xx labourers)"
        Me.lbl_bcr_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_compratio
        '
        Me.lbltoj_compratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_compratio.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_compratio.Location = New System.Drawing.Point(336, 47)
        Me.lbltoj_compratio.Name = "lbltoj_compratio"
        Me.lbltoj_compratio.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_compratio.TabIndex = 344
        Me.lbltoj_compratio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_compratio.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(179, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 13)
        Me.Label4.TabIndex = 343
        Me.Label4.Text = "Job completion ratio:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_compratio_definition
        '
        Me.lbl_compratio_definition.AutoSize = True
        Me.lbl_compratio_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_compratio_definition.Location = New System.Drawing.Point(411, 47)
        Me.lbl_compratio_definition.Name = "lbl_compratio_definition"
        Me.lbl_compratio_definition.Size = New System.Drawing.Size(380, 13)
        Me.lbl_compratio_definition.TabIndex = 345
        Me.lbl_compratio_definition.Text = "(0 to 1; the nearer to 1 the more efficiently the job is completed)"
        Me.lbl_compratio_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_expbldcost
        '
        Me.lbltoj_expbldcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_expbldcost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_expbldcost.Location = New System.Drawing.Point(311, 66)
        Me.lbltoj_expbldcost.Name = "lbltoj_expbldcost"
        Me.lbltoj_expbldcost.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_expbldcost.TabIndex = 347
        Me.lbltoj_expbldcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_expbldcost.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(168, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 13)
        Me.Label5.TabIndex = 346
        Me.Label5.Text = "Expected build cost:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_expbldcostaff
        '
        Me.lbltoj_expbldcostaff.BackColor = System.Drawing.Color.Green
        Me.lbltoj_expbldcostaff.ForeColor = System.Drawing.Color.White
        Me.lbltoj_expbldcostaff.Location = New System.Drawing.Point(336, 85)
        Me.lbltoj_expbldcostaff.Name = "lbltoj_expbldcostaff"
        Me.lbltoj_expbldcostaff.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_expbldcostaff.TabIndex = 349
        Me.lbltoj_expbldcostaff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_expbldcostaff.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(223, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 348
        Me.Label6.Text = "Adjustments:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(390, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 350
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_adjustments
        '
        Me.lbl_adjustments.AutoSize = True
        Me.lbl_adjustments.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.lbl_adjustments.ForeColor = System.Drawing.Color.Black
        Me.lbl_adjustments.Location = New System.Drawing.Point(411, 85)
        Me.lbl_adjustments.Name = "lbl_adjustments"
        Me.lbl_adjustments.Size = New System.Drawing.Size(235, 13)
        Me.lbl_adjustments.TabIndex = 351
        Me.lbl_adjustments.Text = "factors affecting the expected build cost"
        Me.lbl_adjustments.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pan_Abc
        '
        Me.Pan_Abc.Controls.Add(Me.ListBox11)
        Me.Pan_Abc.Controls.Add(Me.ListBox12)
        Me.Pan_Abc.Controls.Add(Me.Label60)
        Me.Pan_Abc.Controls.Add(Me.lbltoj_actbldcost)
        Me.Pan_Abc.Location = New System.Drawing.Point(131, 106)
        Me.Pan_Abc.Name = "Pan_Abc"
        Me.Pan_Abc.Size = New System.Drawing.Size(342, 18)
        Me.Pan_Abc.TabIndex = 352
        '
        'ListBox11
        '
        Me.ListBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox11.ForeColor = System.Drawing.Color.Black
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(908, 597)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(72, 17)
        Me.ListBox11.TabIndex = 6
        Me.ListBox11.Visible = False
        '
        'ListBox12
        '
        Me.ListBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox12.ForeColor = System.Drawing.Color.Black
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(865, 597)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(40, 17)
        Me.ListBox12.TabIndex = 4
        Me.ListBox12.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(56, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(119, 13)
        Me.Label60.TabIndex = 198
        Me.Label60.Text = "Actual build cost:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_actbldcost
        '
        Me.lbltoj_actbldcost.BackColor = System.Drawing.Color.Yellow
        Me.lbltoj_actbldcost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_actbldcost.Location = New System.Drawing.Point(175, 0)
        Me.lbltoj_actbldcost.Name = "lbltoj_actbldcost"
        Me.lbltoj_actbldcost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_actbldcost.TabIndex = 199
        Me.lbltoj_actbldcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_actbldcost.UseMnemonic = False
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'EiFrmTemDDBc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(961, 147)
        Me.Controls.Add(Me.Pan_Abc)
        Me.Controls.Add(Me.lbl_adjustments)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbltoj_expbldcostaff)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbltoj_expbldcost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_compratio_definition)
        Me.Controls.Add(Me.lbltoj_compratio)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_bcr_definition)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbljoo_estbldcostratio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_edc_definition)
        Me.Controls.Add(Me.lbltoj_efflab)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDBc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Build Cost for Job XX in Period XX"
        Me.Pan_Abc.ResumeLayout(False)
        Me.Pan_Abc.PerformLayout()
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_efflab As System.Windows.Forms.Label
    Friend WithEvents lbl_edc_definition As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbljoo_estbldcostratio As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_bcr_definition As System.Windows.Forms.Label
    Friend WithEvents lbltoj_compratio As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_compratio_definition As System.Windows.Forms.Label
    Friend WithEvents lbltoj_expbldcost As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_expbldcostaff As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_adjustments As System.Windows.Forms.Label
    Friend WithEvents Pan_Abc As System.Windows.Forms.Panel
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_actbldcost As System.Windows.Forms.Label
End Class
