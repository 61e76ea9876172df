<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDAlcildom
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDAlcildom))
        Me.Label51 = New System.Windows.Forms.Label
        Me.lbltoj_inefflabovermanning = New System.Windows.Forms.Label
        Me.lbl_edc_definition = New System.Windows.Forms.Label
        Me.lbl_costinefflabonsiteeachperiod = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_cil_definition = New System.Windows.Forms.Label
        Me.lbltoj_addlabcostom = New System.Windows.Forms.Label
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(5, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(453, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Ineffective labour due to overmanning above the Effective Labour Limit (ELL):"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_inefflabovermanning
        '
        Me.lbltoj_inefflabovermanning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_inefflabovermanning.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_inefflabovermanning.Location = New System.Drawing.Point(474, 6)
        Me.lbltoj_inefflabovermanning.Name = "lbltoj_inefflabovermanning"
        Me.lbltoj_inefflabovermanning.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_inefflabovermanning.TabIndex = 297
        Me.lbltoj_inefflabovermanning.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_inefflabovermanning.UseMnemonic = False
        '
        'lbl_edc_definition
        '
        Me.lbl_edc_definition.AutoSize = True
        Me.lbl_edc_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_edc_definition.Location = New System.Drawing.Point(520, 8)
        Me.lbl_edc_definition.Name = "lbl_edc_definition"
        Me.lbl_edc_definition.Size = New System.Drawing.Size(14, 13)
        Me.lbl_edc_definition.TabIndex = 338
        Me.lbl_edc_definition.Text = "x"
        Me.lbl_edc_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_costinefflabonsiteeachperiod
        '
        Me.lbl_costinefflabonsiteeachperiod.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_costinefflabonsiteeachperiod.ForeColor = System.Drawing.Color.Black
        Me.lbl_costinefflabonsiteeachperiod.Location = New System.Drawing.Point(464, 25)
        Me.lbl_costinefflabonsiteeachperiod.Name = "lbl_costinefflabonsiteeachperiod"
        Me.lbl_costinefflabonsiteeachperiod.Size = New System.Drawing.Size(50, 15)
        Me.lbl_costinefflabonsiteeachperiod.TabIndex = 340
        Me.lbl_costinefflabonsiteeachperiod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_costinefflabonsiteeachperiod.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(201, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(257, 13)
        Me.Label3.TabIndex = 339
        Me.Label3.Text = "Cost of an ineffective labourer each period:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_cil_definition
        '
        Me.lbl_cil_definition.AutoSize = True
        Me.lbl_cil_definition.ForeColor = System.Drawing.Color.Black
        Me.lbl_cil_definition.Location = New System.Drawing.Point(520, 25)
        Me.lbl_cil_definition.Name = "lbl_cil_definition"
        Me.lbl_cil_definition.Size = New System.Drawing.Size(334, 13)
        Me.lbl_cil_definition.TabIndex = 342
        Me.lbl_cil_definition.Text = "(the annual cost of an ineffective labourer ###,### / 4)"
        Me.lbl_cil_definition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltoj_addlabcostom
        '
        Me.lbltoj_addlabcostom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_addlabcostom.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_addlabcostom.Location = New System.Drawing.Point(464, 44)
        Me.lbltoj_addlabcostom.Name = "lbltoj_addlabcostom"
        Me.lbltoj_addlabcostom.Size = New System.Drawing.Size(50, 15)
        Me.lbltoj_addlabcostom.TabIndex = 347
        Me.lbltoj_addlabcostom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_addlabcostom.UseMnemonic = False
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'EiFrmTemDDAlcildom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 77)
        Me.Controls.Add(Me.lbltoj_addlabcostom)
        Me.Controls.Add(Me.lbl_cil_definition)
        Me.Controls.Add(Me.lbl_costinefflabonsiteeachperiod)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_edc_definition)
        Me.Controls.Add(Me.lbltoj_inefflabovermanning)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDAlcildom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cost Of Ineffective Labour Due To Overmanning for Job XX in Period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_inefflabovermanning As System.Windows.Forms.Label
    Friend WithEvents lbl_edc_definition As System.Windows.Forms.Label
    Friend WithEvents lbl_costinefflabonsiteeachperiod As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_cil_definition As System.Windows.Forms.Label
    Friend WithEvents lbltoj_addlabcostom As System.Windows.Forms.Label
End Class
