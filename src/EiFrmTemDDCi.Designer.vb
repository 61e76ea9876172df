<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDCi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDCi))
        Me.lbltsf_initcashaccbal = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.lbl_bankcreditrateperperiod = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lbl_annual_cir = New System.Windows.Forms.Label
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbltsf_creditint = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbltsf_overdraftint = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_annual_oir = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbl_bankoverdraftrateperperiod = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltsf_initcashaccbal
        '
        Me.lbltsf_initcashaccbal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_initcashaccbal.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_initcashaccbal.Location = New System.Drawing.Point(297, 9)
        Me.lbltsf_initcashaccbal.Name = "lbltsf_initcashaccbal"
        Me.lbltsf_initcashaccbal.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_initcashaccbal.TabIndex = 295
        Me.lbltsf_initcashaccbal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_initcashaccbal.UseMnemonic = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(10, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(281, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Cash account balance at the start of the period:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_bankcreditrateperperiod
        '
        Me.lbl_bankcreditrateperperiod.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_bankcreditrateperperiod.ForeColor = System.Drawing.Color.Black
        Me.lbl_bankcreditrateperperiod.Location = New System.Drawing.Point(332, 58)
        Me.lbl_bankcreditrateperperiod.Name = "lbl_bankcreditrateperperiod"
        Me.lbl_bankcreditrateperperiod.Size = New System.Drawing.Size(40, 15)
        Me.lbl_bankcreditrateperperiod.TabIndex = 315
        Me.lbl_bankcreditrateperperiod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_bankcreditrateperperiod.UseMnemonic = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(207, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 13)
        Me.Label8.TabIndex = 314
        Me.Label8.Text = "Interest rate:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(377, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 316
        Me.Label3.Text = "% per period"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(159, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(132, 16)
        Me.Label36.TabIndex = 319
        Me.Label36.Text = "CREDIT INTEREST"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_annual_cir
        '
        Me.lbl_annual_cir.AutoSize = True
        Me.lbl_annual_cir.ForeColor = System.Drawing.Color.Black
        Me.lbl_annual_cir.Location = New System.Drawing.Point(465, 59)
        Me.lbl_annual_cir.Name = "lbl_annual_cir"
        Me.lbl_annual_cir.Size = New System.Drawing.Size(152, 13)
        Me.lbl_annual_cir.TabIndex = 320
        Me.lbl_annual_cir.Text = "(##0.0# %  per annum) "
        Me.lbl_annual_cir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'lbltsf_creditint
        '
        Me.lbltsf_creditint.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_creditint.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_creditint.Location = New System.Drawing.Point(297, 77)
        Me.lbltsf_creditint.Name = "lbltsf_creditint"
        Me.lbltsf_creditint.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_creditint.TabIndex = 322
        Me.lbltsf_creditint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_creditint.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(190, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 321
        Me.Label2.Text = "Interest earned:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(126, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 16)
        Me.Label1.TabIndex = 323
        Me.Label1.Text = "OVERDRAFT INTEREST"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_overdraftint
        '
        Me.lbltsf_overdraftint.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_overdraftint.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_overdraftint.Location = New System.Drawing.Point(297, 155)
        Me.lbltsf_overdraftint.Name = "lbltsf_overdraftint"
        Me.lbltsf_overdraftint.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_overdraftint.TabIndex = 329
        Me.lbltsf_overdraftint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_overdraftint.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(204, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 328
        Me.Label5.Text = "Interest paid:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_annual_oir
        '
        Me.lbl_annual_oir.AutoSize = True
        Me.lbl_annual_oir.ForeColor = System.Drawing.Color.Black
        Me.lbl_annual_oir.Location = New System.Drawing.Point(463, 137)
        Me.lbl_annual_oir.Name = "lbl_annual_oir"
        Me.lbl_annual_oir.Size = New System.Drawing.Size(152, 13)
        Me.lbl_annual_oir.TabIndex = 327
        Me.lbl_annual_oir.Text = "(##0.0# %  per annum) "
        Me.lbl_annual_oir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(375, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 326
        Me.Label7.Text = "% per period"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_bankoverdraftrateperperiod
        '
        Me.lbl_bankoverdraftrateperperiod.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_bankoverdraftrateperperiod.ForeColor = System.Drawing.Color.Black
        Me.lbl_bankoverdraftrateperperiod.Location = New System.Drawing.Point(332, 136)
        Me.lbl_bankoverdraftrateperperiod.Name = "lbl_bankoverdraftrateperperiod"
        Me.lbl_bankoverdraftrateperperiod.Size = New System.Drawing.Size(40, 15)
        Me.lbl_bankoverdraftrateperperiod.TabIndex = 325
        Me.lbl_bankoverdraftrateperperiod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_bankoverdraftrateperperiod.UseMnemonic = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(205, 138)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 324
        Me.Label10.Text = "Interest rate:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EiFrmTemDDCi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(631, 198)
        Me.Controls.Add(Me.lbltsf_overdraftint)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_annual_oir)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_bankoverdraftrateperperiod)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbltsf_creditint)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_annual_cir)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_bankcreditrateperperiod)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbltsf_initcashaccbal)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDCi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cash Account interest in period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents lbltsf_initcashaccbal As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbl_bankcreditrateperperiod As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lbl_annual_cir As System.Windows.Forms.Label
    Friend WithEvents lbltsf_creditint As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_overdraftint As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_annual_oir As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_bankoverdraftrateperperiod As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
