<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDCv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDCv))
        Me.lbltsf_initcompvalue = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbltsf_divpaid = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbltsf_capbsedepval = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbltsf_investbustvalue = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl_netchg = New System.Windows.Forms.Label
        Me.lbl_curcompval = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbltsf_opnit = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbltsf_investret = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lbltsf_investredct = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltsf_initcompvalue
        '
        Me.lbltsf_initcompvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_initcompvalue.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_initcompvalue.Location = New System.Drawing.Point(334, 14)
        Me.lbltsf_initcompvalue.Name = "lbltsf_initcompvalue"
        Me.lbltsf_initcompvalue.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_initcompvalue.TabIndex = 322
        Me.lbltsf_initcompvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_initcompvalue.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(183, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 13)
        Me.Label2.TabIndex = 321
        Me.Label2.Text = "Previous company value"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(195, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 16)
        Me.Label1.TabIndex = 323
        Me.Label1.Text = "PERIOD CHANGES"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_divpaid
        '
        Me.lbltsf_divpaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_divpaid.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_divpaid.Location = New System.Drawing.Point(334, 66)
        Me.lbltsf_divpaid.Name = "lbltsf_divpaid"
        Me.lbltsf_divpaid.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_divpaid.TabIndex = 328
        Me.lbltsf_divpaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_divpaid.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(111, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 13)
        Me.Label5.TabIndex = 327
        Me.Label5.Text = "(less) Dividend paid to shareholders:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_capbsedepval
        '
        Me.lbltsf_capbsedepval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_capbsedepval.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbsedepval.Location = New System.Drawing.Point(334, 85)
        Me.lbltsf_capbsedepval.Name = "lbltsf_capbsedepval"
        Me.lbltsf_capbsedepval.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_capbsedepval.TabIndex = 331
        Me.lbltsf_capbsedepval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_capbsedepval.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(137, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 13)
        Me.Label6.TabIndex = 330
        Me.Label6.Text = "(less) Capital base depreciation:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investbustvalue
        '
        Me.lbltsf_investbustvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investbustvalue.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investbustvalue.Location = New System.Drawing.Point(334, 104)
        Me.lbltsf_investbustvalue.Name = "lbltsf_investbustvalue"
        Me.lbltsf_investbustvalue.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investbustvalue.TabIndex = 333
        Me.lbltsf_investbustvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investbustvalue.UseMnemonic = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(322, 13)
        Me.Label8.TabIndex = 332
        Me.Label8.Text = "Money recovered from investments that cease trading:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_netchg
        '
        Me.lbl_netchg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_netchg.ForeColor = System.Drawing.Color.Black
        Me.lbl_netchg.Location = New System.Drawing.Point(334, 180)
        Me.lbl_netchg.Name = "lbl_netchg"
        Me.lbl_netchg.Size = New System.Drawing.Size(75, 15)
        Me.lbl_netchg.TabIndex = 334
        Me.lbl_netchg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_netchg.UseMnemonic = False
        '
        'lbl_curcompval
        '
        Me.lbl_curcompval.BackColor = System.Drawing.Color.Yellow
        Me.lbl_curcompval.ForeColor = System.Drawing.Color.Black
        Me.lbl_curcompval.Location = New System.Drawing.Point(334, 220)
        Me.lbl_curcompval.Name = "lbl_curcompval"
        Me.lbl_curcompval.Size = New System.Drawing.Size(75, 15)
        Me.lbl_curcompval.TabIndex = 336
        Me.lbl_curcompval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_curcompval.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(167, 221)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 13)
        Me.Label7.TabIndex = 335
        Me.Label7.Text = "Current company value:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'lbltsf_opnit
        '
        Me.lbltsf_opnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_opnit.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_opnit.Location = New System.Drawing.Point(334, 161)
        Me.lbltsf_opnit.Name = "lbltsf_opnit"
        Me.lbltsf_opnit.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_opnit.TabIndex = 342
        Me.lbltsf_opnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_opnit.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(207, 161)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 13)
        Me.Label4.TabIndex = 341
        Me.Label4.Text = "Net operating profit:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investret
        '
        Me.lbltsf_investret.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investret.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investret.Location = New System.Drawing.Point(334, 142)
        Me.lbltsf_investret.Name = "lbltsf_investret"
        Me.lbltsf_investret.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investret.TabIndex = 340
        Me.lbltsf_investret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investret.UseMnemonic = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(208, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 339
        Me.Label10.Text = "Investment returns:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investredct
        '
        Me.lbltsf_investredct.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investredct.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investredct.Location = New System.Drawing.Point(334, 123)
        Me.lbltsf_investredct.Name = "lbltsf_investredct"
        Me.lbltsf_investredct.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investredct.TabIndex = 338
        Me.lbltsf_investredct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investredct.UseMnemonic = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(55, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(275, 13)
        Me.Label12.TabIndex = 337
        Me.Label12.Text = "(less) Value of investments that cease trading:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CompanyValueForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(438, 256)
        Me.Controls.Add(Me.lbltsf_opnit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbltsf_investret)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbltsf_investredct)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl_curcompval)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_netchg)
        Me.Controls.Add(Me.lbltsf_investbustvalue)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbltsf_capbsedepval)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbltsf_divpaid)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbltsf_initcompvalue)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "CompanyValueForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Company Value Analysis in period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents lbltsf_initcompvalue As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_divpaid As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_capbsedepval As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_investbustvalue As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_netchg As System.Windows.Forms.Label
    Friend WithEvents lbl_curcompval As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_opnit As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_investret As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_investredct As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
