<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDMv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDMv))
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lbltoj_efflab = New System.Windows.Forms.Label()
        Me.lbl_edc_definition = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbltji_valratio = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_evr_definition = New System.Windows.Forms.Label()
        Me.lbltoj_expval = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbltoj_expvalaff = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_ev_adjustments = New System.Windows.Forms.Label()
        Me.ActualValuePanel = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbltoj_meaval = New System.Windows.Forms.Label()
        Me.lbl_av_adjustments = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbltoj_actvalaff = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lbltoj_actval = New System.Windows.Forms.Label()
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActualValuePanel.SuspendLayout()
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
        'lbltji_valratio
        '
        Me.lbltji_valratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltji_valratio.ForeColor = System.Drawing.Color.Black
        Me.lbltji_valratio.Location = New System.Drawing.Point(336, 28)
        Me.lbltji_valratio.Name = "lbltji_valratio"
        Me.lbltji_valratio.Size = New System.Drawing.Size(50, 15)
        Me.lbltji_valratio.TabIndex = 340
        Me.lbltji_valratio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltji_valratio.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(42, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 13)
        Me.Label3.TabIndex = 339
        Me.Label3.Text = "The value earned by a labourer each period:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_evr_definition
        '
        Me.lbl_evr_definition.AutoSize = True
        Me.lbl_evr_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_evr_definition.Location = New System.Drawing.Point(411, 28)
        Me.lbl_evr_definition.Name = "lbl_evr_definition"
        Me.lbl_evr_definition.Size = New System.Drawing.Size(493, 13)
        Me.lbl_evr_definition.TabIndex = 342
        Me.lbl_evr_definition.Text = "(the bid submitted for the job xxx,xxx,xxx / the total planned labour for the job" & _
            " xxx)"
        Me.lbl_evr_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_expval
        '
        Me.lbltoj_expval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_expval.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_expval.Location = New System.Drawing.Point(311, 47)
        Me.lbltoj_expval.Name = "lbltoj_expval"
        Me.lbltoj_expval.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_expval.TabIndex = 347
        Me.lbltoj_expval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_expval.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(195, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 346
        Me.Label5.Text = "Expected value:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_expvalaff
        '
        Me.lbltoj_expvalaff.BackColor = System.Drawing.Color.Green
        Me.lbltoj_expvalaff.ForeColor = System.Drawing.Color.White
        Me.lbltoj_expvalaff.Location = New System.Drawing.Point(336, 66)
        Me.lbltoj_expvalaff.Name = "lbltoj_expvalaff"
        Me.lbltoj_expvalaff.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_expvalaff.TabIndex = 349
        Me.lbltoj_expvalaff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_expvalaff.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(223, 66)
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
        Me.Label2.Location = New System.Drawing.Point(390, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 350
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ev_adjustments
        '
        Me.lbl_ev_adjustments.AutoSize = True
        Me.lbl_ev_adjustments.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.lbl_ev_adjustments.ForeColor = System.Drawing.Color.Black
        Me.lbl_ev_adjustments.Location = New System.Drawing.Point(411, 66)
        Me.lbl_ev_adjustments.Name = "lbl_ev_adjustments"
        Me.lbl_ev_adjustments.Size = New System.Drawing.Size(212, 13)
        Me.lbl_ev_adjustments.TabIndex = 351
        Me.lbl_ev_adjustments.Text = "factors affecting the expected value"
        Me.lbl_ev_adjustments.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ActualValuePanel
        '
        Me.ActualValuePanel.Controls.Add(Me.Label4)
        Me.ActualValuePanel.Controls.Add(Me.lbltoj_meaval)
        Me.ActualValuePanel.Controls.Add(Me.lbl_av_adjustments)
        Me.ActualValuePanel.Controls.Add(Me.Label7)
        Me.ActualValuePanel.Controls.Add(Me.lbltoj_actvalaff)
        Me.ActualValuePanel.Controls.Add(Me.Label9)
        Me.ActualValuePanel.Controls.Add(Me.ListBox11)
        Me.ActualValuePanel.Controls.Add(Me.ListBox12)
        Me.ActualValuePanel.Controls.Add(Me.Label60)
        Me.ActualValuePanel.Controls.Add(Me.lbltoj_actval)
        Me.ActualValuePanel.Location = New System.Drawing.Point(131, 86)
        Me.ActualValuePanel.Name = "ActualValuePanel"
        Me.ActualValuePanel.Size = New System.Drawing.Size(773, 61)
        Me.ActualValuePanel.TabIndex = 352
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(60, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 356
        Me.Label4.Text = "Measured value:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_meaval
        '
        Me.lbltoj_meaval.BackColor = System.Drawing.Color.Yellow
        Me.lbltoj_meaval.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_meaval.Location = New System.Drawing.Point(181, 38)
        Me.lbltoj_meaval.Name = "lbltoj_meaval"
        Me.lbltoj_meaval.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_meaval.TabIndex = 357
        Me.lbltoj_meaval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_meaval.UseMnemonic = False
        '
        'lbl_av_adjustments
        '
        Me.lbl_av_adjustments.AutoSize = True
        Me.lbl_av_adjustments.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.lbl_av_adjustments.ForeColor = System.Drawing.Color.Black
        Me.lbl_av_adjustments.Location = New System.Drawing.Point(280, 19)
        Me.lbl_av_adjustments.Name = "lbl_av_adjustments"
        Me.lbl_av_adjustments.Size = New System.Drawing.Size(194, 13)
        Me.lbl_av_adjustments.TabIndex = 355
        Me.lbl_av_adjustments.Text = "factors affecting the actual value"
        Me.lbl_av_adjustments.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(259, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 354
        Me.Label7.Text = "%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_actvalaff
        '
        Me.lbltoj_actvalaff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_actvalaff.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_actvalaff.Location = New System.Drawing.Point(205, 19)
        Me.lbltoj_actvalaff.Name = "lbltoj_actvalaff"
        Me.lbltoj_actvalaff.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_actvalaff.TabIndex = 353
        Me.lbltoj_actvalaff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_actvalaff.UseMnemonic = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(92, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 352
        Me.Label9.Text = "Adjustments:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Label60.Location = New System.Drawing.Point(82, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(92, 13)
        Me.Label60.TabIndex = 198
        Me.Label60.Text = "Actual value:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_actval
        '
        Me.lbltoj_actval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_actval.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_actval.Location = New System.Drawing.Point(180, 0)
        Me.lbltoj_actval.Name = "lbltoj_actval"
        Me.lbltoj_actval.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_actval.TabIndex = 199
        Me.lbltoj_actval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_actval.UseMnemonic = False
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'EiFrmTemDDMv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(961, 232)
        Me.Controls.Add(Me.ActualValuePanel)
        Me.Controls.Add(Me.lbl_ev_adjustments)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbltoj_expvalaff)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbltoj_expval)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_evr_definition)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbltji_valratio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_edc_definition)
        Me.Controls.Add(Me.lbltoj_efflab)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDMv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Measured Value for Job XX in Period XX"
        Me.ActualValuePanel.ResumeLayout(False)
        Me.ActualValuePanel.PerformLayout()
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_efflab As System.Windows.Forms.Label
    Friend WithEvents lbl_edc_definition As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbltji_valratio As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_evr_definition As System.Windows.Forms.Label
    Friend WithEvents lbltoj_expval As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_expvalaff As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ev_adjustments As System.Windows.Forms.Label
    Friend WithEvents ActualValuePanel As System.Windows.Forms.Panel
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_actval As System.Windows.Forms.Label
    Friend WithEvents lbl_av_adjustments As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_actvalaff As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_meaval As System.Windows.Forms.Label
End Class
