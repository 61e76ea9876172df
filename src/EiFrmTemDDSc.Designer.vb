<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDSc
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDSc))
        Me.Label51 = New System.Windows.Forms.Label
        Me.lbltoj_totlaballoc = New System.Windows.Forms.Label
        Me.lbl_edc_definition = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbljoo_estsitecostratio = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_scr_definition = New System.Windows.Forms.Label
        Me.lbltoj_expsitecost = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbltoj_expsitecostaff = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_adjustments = New System.Windows.Forms.Label
        Me.Pan_Asc = New System.Windows.Forms.Panel
        Me.ListBox11 = New System.Windows.Forms.ListBox
        Me.ListBox12 = New System.Windows.Forms.ListBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.lbltoj_actsitecost = New System.Windows.Forms.Label
        Me.lbltoj_sitecostlab = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbltoj_minsitecostadj = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pan_Asc.SuspendLayout()
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(108, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(198, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Total labour on site in the period:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_totlaballoc
        '
        Me.lbltoj_totlaballoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_totlaballoc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_totlaballoc.Location = New System.Drawing.Point(336, 9)
        Me.lbltoj_totlaballoc.Name = "lbltoj_totlaballoc"
        Me.lbltoj_totlaballoc.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_totlaballoc.TabIndex = 297
        Me.lbltoj_totlaballoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_totlaballoc.UseMnemonic = False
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
        'lbljoo_estsitecostratio
        '
        Me.lbljoo_estsitecostratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljoo_estsitecostratio.ForeColor = System.Drawing.Color.Black
        Me.lbljoo_estsitecostratio.Location = New System.Drawing.Point(336, 28)
        Me.lbljoo_estsitecostratio.Name = "lbljoo_estsitecostratio"
        Me.lbljoo_estsitecostratio.Size = New System.Drawing.Size(50, 15)
        Me.lbljoo_estsitecostratio.TabIndex = 340
        Me.lbljoo_estsitecostratio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbljoo_estsitecostratio.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(294, 13)
        Me.Label3.TabIndex = 339
        Me.Label3.Text = "The expected site cost for a labourer each period:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_scr_definition
        '
        Me.lbl_scr_definition.AutoSize = True
        Me.lbl_scr_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_scr_definition.Location = New System.Drawing.Point(411, 28)
        Me.lbl_scr_definition.Name = "lbl_scr_definition"
        Me.lbl_scr_definition.Size = New System.Drawing.Size(523, 13)
        Me.lbl_scr_definition.TabIndex = 342
        Me.lbl_scr_definition.Text = "(the estimated site cost for the job xxx,xxx,xxx / the total planned labour for t" & _
            "he job xxx)"
        Me.lbl_scr_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_expsitecost
        '
        Me.lbltoj_expsitecost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_expsitecost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_expsitecost.Location = New System.Drawing.Point(311, 85)
        Me.lbltoj_expsitecost.Name = "lbltoj_expsitecost"
        Me.lbltoj_expsitecost.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_expsitecost.TabIndex = 347
        Me.lbltoj_expsitecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_expsitecost.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(176, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 13)
        Me.Label5.TabIndex = 346
        Me.Label5.Text = "Expected site cost:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_expsitecostaff
        '
        Me.lbltoj_expsitecostaff.BackColor = System.Drawing.Color.Green
        Me.lbltoj_expsitecostaff.ForeColor = System.Drawing.Color.White
        Me.lbltoj_expsitecostaff.Location = New System.Drawing.Point(336, 104)
        Me.lbltoj_expsitecostaff.Name = "lbltoj_expsitecostaff"
        Me.lbltoj_expsitecostaff.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_expsitecostaff.TabIndex = 349
        Me.lbltoj_expsitecostaff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_expsitecostaff.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(223, 104)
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
        Me.Label2.Location = New System.Drawing.Point(390, 104)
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
        Me.lbl_adjustments.Location = New System.Drawing.Point(411, 104)
        Me.lbl_adjustments.Name = "lbl_adjustments"
        Me.lbl_adjustments.Size = New System.Drawing.Size(228, 13)
        Me.lbl_adjustments.TabIndex = 351
        Me.lbl_adjustments.Text = "factors affecting the expected site cost"
        Me.lbl_adjustments.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pan_Asc
        '
        Me.Pan_Asc.Controls.Add(Me.ListBox11)
        Me.Pan_Asc.Controls.Add(Me.ListBox12)
        Me.Pan_Asc.Controls.Add(Me.Label60)
        Me.Pan_Asc.Controls.Add(Me.lbltoj_actsitecost)
        Me.Pan_Asc.Location = New System.Drawing.Point(131, 124)
        Me.Pan_Asc.Name = "Pan_Asc"
        Me.Pan_Asc.Size = New System.Drawing.Size(342, 18)
        Me.Pan_Asc.TabIndex = 352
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
        Me.Label60.Location = New System.Drawing.Point(62, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(111, 13)
        Me.Label60.TabIndex = 198
        Me.Label60.Text = "Actual site cost:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_actsitecost
        '
        Me.lbltoj_actsitecost.BackColor = System.Drawing.Color.Yellow
        Me.lbltoj_actsitecost.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_actsitecost.Location = New System.Drawing.Point(175, 0)
        Me.lbltoj_actsitecost.Name = "lbltoj_actsitecost"
        Me.lbltoj_actsitecost.Size = New System.Drawing.Size(80, 15)
        Me.lbltoj_actsitecost.TabIndex = 199
        Me.lbltoj_actsitecost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_actsitecost.UseMnemonic = False
        '
        'lbltoj_sitecostlab
        '
        Me.lbltoj_sitecostlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_sitecostlab.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_sitecostlab.Location = New System.Drawing.Point(311, 47)
        Me.lbltoj_sitecostlab.Name = "lbltoj_sitecostlab"
        Me.lbltoj_sitecostlab.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_sitecostlab.TabIndex = 354
        Me.lbltoj_sitecostlab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_sitecostlab.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(194, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 13)
        Me.Label7.TabIndex = 353
        Me.Label7.Text = "Site cost incurred:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_minsitecostadj
        '
        Me.lbltoj_minsitecostadj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_minsitecostadj.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_minsitecostadj.Location = New System.Drawing.Point(311, 66)
        Me.lbltoj_minsitecostadj.Name = "lbltoj_minsitecostadj"
        Me.lbltoj_minsitecostadj.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_minsitecostadj.TabIndex = 356
        Me.lbltoj_minsitecostadj.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_minsitecostadj.UseMnemonic = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(124, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(182, 13)
        Me.Label8.TabIndex = 355
        Me.Label8.Text = "Minimum site cost adjustment:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'EiFrmTemDDSc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(974, 234)
        Me.Controls.Add(Me.lbltoj_minsitecostadj)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbltoj_sitecostlab)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Pan_Asc)
        Me.Controls.Add(Me.lbl_adjustments)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbltoj_expsitecostaff)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbltoj_expsitecost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_scr_definition)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbljoo_estsitecostratio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_edc_definition)
        Me.Controls.Add(Me.lbltoj_totlaballoc)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDSc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Site Cost for Job XX in Period XX"
        Me.Pan_Asc.ResumeLayout(False)
        Me.Pan_Asc.PerformLayout()
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_totlaballoc As System.Windows.Forms.Label
    Friend WithEvents lbl_edc_definition As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbljoo_estsitecostratio As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_scr_definition As System.Windows.Forms.Label
    Friend WithEvents lbltoj_expsitecost As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_expsitecostaff As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_adjustments As System.Windows.Forms.Label
    Friend WithEvents Pan_Asc As System.Windows.Forms.Panel
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_actsitecost As System.Windows.Forms.Label
    Friend WithEvents lbltoj_sitecostlab As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_minsitecostadj As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
