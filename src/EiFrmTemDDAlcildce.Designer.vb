<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDAlcildce
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDAlcildce))
        Me.Label51 = New System.Windows.Forms.Label
        Me.lbltoj_efflab = New System.Windows.Forms.Label
        Me.lbl_edc_definition = New System.Windows.Forms.Label
        Me.lbl_projobleft = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_cr_definition = New System.Windows.Forms.Label
        Me.lbltoj_addlabcostec = New System.Windows.Forms.Label
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_ineffective_lab_left = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_costinefflabonsiteeachperiod = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_cil_definition = New System.Windows.Forms.Label
        Me.Pan_Ai = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Ai.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(188, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(143, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Effective labour on site:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_efflab
        '
        Me.lbltoj_efflab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_efflab.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_efflab.Location = New System.Drawing.Point(372, 7)
        Me.lbltoj_efflab.Name = "lbltoj_efflab"
        Me.lbltoj_efflab.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_efflab.TabIndex = 297
        Me.lbltoj_efflab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_efflab.UseMnemonic = False
        '
        'lbl_edc_definition
        '
        Me.lbl_edc_definition.AutoSize = True
        Me.lbl_edc_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_edc_definition.Location = New System.Drawing.Point(419, 9)
        Me.lbl_edc_definition.Name = "lbl_edc_definition"
        Me.lbl_edc_definition.Size = New System.Drawing.Size(14, 13)
        Me.lbl_edc_definition.TabIndex = 338
        Me.lbl_edc_definition.Text = "x"
        Me.lbl_edc_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_projobleft
        '
        Me.lbl_projobleft.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_projobleft.ForeColor = System.Drawing.Color.Black
        Me.lbl_projobleft.Location = New System.Drawing.Point(372, 26)
        Me.lbl_projobleft.Name = "lbl_projobleft"
        Me.lbl_projobleft.Size = New System.Drawing.Size(40, 15)
        Me.lbl_projobleft.TabIndex = 340
        Me.lbl_projobleft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_projobleft.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(24, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(307, 13)
        Me.Label3.TabIndex = 339
        Me.Label3.Text = "Proportion of the period left after the job completes:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_cr_definition
        '
        Me.lbl_cr_definition.AutoSize = True
        Me.lbl_cr_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_cr_definition.Location = New System.Drawing.Point(427, 26)
        Me.lbl_cr_definition.Name = "lbl_cr_definition"
        Me.lbl_cr_definition.Size = New System.Drawing.Size(194, 13)
        Me.lbl_cr_definition.TabIndex = 342
        Me.lbl_cr_definition.Text = "(1 - completion ratio of xxx.xxx)"
        Me.lbl_cr_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_addlabcostec
        '
        Me.lbltoj_addlabcostec.BackColor = System.Drawing.Color.Yellow
        Me.lbltoj_addlabcostec.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_addlabcostec.Location = New System.Drawing.Point(337, 83)
        Me.lbltoj_addlabcostec.Name = "lbltoj_addlabcostec"
        Me.lbltoj_addlabcostec.Size = New System.Drawing.Size(75, 15)
        Me.lbltoj_addlabcostec.TabIndex = 347
        Me.lbltoj_addlabcostec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_addlabcostec.UseMnemonic = False
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(419, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 350
        Me.Label1.Text = "x"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ineffective_lab_left
        '
        Me.lbl_ineffective_lab_left.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_ineffective_lab_left.ForeColor = System.Drawing.Color.Black
        Me.lbl_ineffective_lab_left.Location = New System.Drawing.Point(372, 45)
        Me.lbl_ineffective_lab_left.Name = "lbl_ineffective_lab_left"
        Me.lbl_ineffective_lab_left.Size = New System.Drawing.Size(40, 15)
        Me.lbl_ineffective_lab_left.TabIndex = 349
        Me.lbl_ineffective_lab_left.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_ineffective_lab_left.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(11, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(320, 13)
        Me.Label4.TabIndex = 348
        Me.Label4.Text = "Ineffective labour periods due to job completing early:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_costinefflabonsiteeachperiod
        '
        Me.lbl_costinefflabonsiteeachperiod.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_costinefflabonsiteeachperiod.ForeColor = System.Drawing.Color.Black
        Me.lbl_costinefflabonsiteeachperiod.Location = New System.Drawing.Point(337, 64)
        Me.lbl_costinefflabonsiteeachperiod.Name = "lbl_costinefflabonsiteeachperiod"
        Me.lbl_costinefflabonsiteeachperiod.Size = New System.Drawing.Size(75, 15)
        Me.lbl_costinefflabonsiteeachperiod.TabIndex = 351
        Me.lbl_costinefflabonsiteeachperiod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_costinefflabonsiteeachperiod.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(74, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(257, 13)
        Me.Label5.TabIndex = 352
        Me.Label5.Text = "Cost of an ineffective labourer each period:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_cil_definition
        '
        Me.lbl_cil_definition.AutoSize = True
        Me.lbl_cil_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_cil_definition.Location = New System.Drawing.Point(427, 64)
        Me.lbl_cil_definition.Name = "lbl_cil_definition"
        Me.lbl_cil_definition.Size = New System.Drawing.Size(334, 13)
        Me.lbl_cil_definition.TabIndex = 353
        Me.lbl_cil_definition.Text = "(the annual cost of an ineffective labourer ###,### / 4)"
        Me.lbl_cil_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pan_Ai
        '
        Me.Pan_Ai.Controls.Add(Me.Label8)
        Me.Pan_Ai.Controls.Add(Me.Label2)
        Me.Pan_Ai.Controls.Add(Me.Label6)
        Me.Pan_Ai.Controls.Add(Me.Label11)
        Me.Pan_Ai.Controls.Add(Me.Label7)
        Me.Pan_Ai.Location = New System.Drawing.Point(12, 122)
        Me.Pan_Ai.Name = "Pan_Ai"
        Me.Pan_Ai.Size = New System.Drawing.Size(705, 138)
        Me.Pan_Ai.TabIndex = 354
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(22, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(652, 32)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(21, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(460, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "For example, 0.8 means the job completes 80% of the way through the period."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 15)
        Me.Label6.TabIndex = 70
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(21, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(461, 13)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "The completion ratio is a measure of how far into the period the job completes."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(173, 15)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "TERMINOLOGY"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EiFrmTemDDAlcildce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(752, 276)
        Me.Controls.Add(Me.Pan_Ai)
        Me.Controls.Add(Me.lbl_cil_definition)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_costinefflabonsiteeachperiod)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_ineffective_lab_left)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbltoj_addlabcostec)
        Me.Controls.Add(Me.lbl_cr_definition)
        Me.Controls.Add(Me.lbl_projobleft)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_edc_definition)
        Me.Controls.Add(Me.lbltoj_efflab)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDAlcildce"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cost Of Ineffective Labour Due To Completing Job XX Early In Period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Ai.ResumeLayout(False)
        Me.Pan_Ai.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_efflab As System.Windows.Forms.Label
    Friend WithEvents lbl_edc_definition As System.Windows.Forms.Label
    Friend WithEvents lbl_projobleft As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_cr_definition As System.Windows.Forms.Label
    Friend WithEvents lbltoj_addlabcostec As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_ineffective_lab_left As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_costinefflabonsiteeachperiod As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_cil_definition As System.Windows.Forms.Label
    Friend WithEvents Pan_Ai As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
