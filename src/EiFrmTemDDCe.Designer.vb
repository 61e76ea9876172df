<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDCe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDCe))
        Me.lbltsf_initfwdwrk = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbltsf_capbseworkloadthreshold = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_timescapitalbase = New System.Windows.Forms.Label
        Me.lbltsf_workwon = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbltsf_fwdwrkafterbidding = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbltsf_capbseutilised = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltsf_initfwdwrk
        '
        Me.lbltsf_initfwdwrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_initfwdwrk.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_initfwdwrk.Location = New System.Drawing.Point(293, 9)
        Me.lbltsf_initfwdwrk.Name = "lbltsf_initfwdwrk"
        Me.lbltsf_initfwdwrk.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_initfwdwrk.TabIndex = 295
        Me.lbltsf_initfwdwrk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_initfwdwrk.UseMnemonic = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(97, 9)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(191, 13)
        Me.Label51.TabIndex = 294
        Me.Label51.Text = "Initial workload prior to bidding:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'lbltsf_capbseworkloadthreshold
        '
        Me.lbltsf_capbseworkloadthreshold.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_capbseworkloadthreshold.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbseworkloadthreshold.Location = New System.Drawing.Point(293, 28)
        Me.lbltsf_capbseworkloadthreshold.Name = "lbltsf_capbseworkloadthreshold"
        Me.lbltsf_capbseworkloadthreshold.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_capbseworkloadthreshold.TabIndex = 297
        Me.lbltsf_capbseworkloadthreshold.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_capbseworkloadthreshold.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(278, 13)
        Me.Label2.TabIndex = 296
        Me.Label2.Text = "Value of workload the capital base will support:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_timescapitalbase
        '
        Me.lbl_timescapitalbase.AutoSize = True
        Me.lbl_timescapitalbase.ForeColor = System.Drawing.Color.Black
        Me.lbl_timescapitalbase.Location = New System.Drawing.Point(374, 28)
        Me.lbl_timescapitalbase.Name = "lbl_timescapitalbase"
        Me.lbl_timescapitalbase.Size = New System.Drawing.Size(197, 13)
        Me.lbl_timescapitalbase.TabIndex = 330
        Me.lbl_timescapitalbase.Text = "(??? x capital base value of xxx )"
        Me.lbl_timescapitalbase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltsf_workwon
        '
        Me.lbltsf_workwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_workwon.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_workwon.Location = New System.Drawing.Point(293, 58)
        Me.lbltsf_workwon.Name = "lbltsf_workwon"
        Me.lbltsf_workwon.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_workwon.TabIndex = 332
        Me.lbltsf_workwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_workwon.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(85, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(203, 13)
        Me.Label3.TabIndex = 331
        Me.Label3.Text = "Value of work won during bidding:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_fwdwrkafterbidding
        '
        Me.lbltsf_fwdwrkafterbidding.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_fwdwrkafterbidding.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_fwdwrkafterbidding.Location = New System.Drawing.Point(293, 77)
        Me.lbltsf_fwdwrkafterbidding.Name = "lbltsf_fwdwrkafterbidding"
        Me.lbltsf_fwdwrkafterbidding.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_fwdwrkafterbidding.TabIndex = 334
        Me.lbltsf_fwdwrkafterbidding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_fwdwrkafterbidding.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(98, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(190, 13)
        Me.Label5.TabIndex = 333
        Me.Label5.Text = "Forward workload after bidding:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(374, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(543, 13)
        Me.Label1.TabIndex = 337
        Me.Label1.Text = "(forward workload after bidding as a % of the value of workload the capital base " & _
            "will support)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltsf_capbseutilised
        '
        Me.lbltsf_capbseutilised.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_capbseutilised.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbseutilised.Location = New System.Drawing.Point(328, 108)
        Me.lbltsf_capbseutilised.Name = "lbltsf_capbseutilised"
        Me.lbltsf_capbseutilised.Size = New System.Drawing.Size(40, 15)
        Me.lbltsf_capbseutilised.TabIndex = 336
        Me.lbltsf_capbseutilised.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_capbseutilised.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(147, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 13)
        Me.Label6.TabIndex = 335
        Me.Label6.Text = "Capital base utilisation:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EiFrmTemDDCe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(924, 146)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbltsf_capbseutilised)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbltsf_fwdwrkafterbidding)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbltsf_workwon)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_timescapitalbase)
        Me.Controls.Add(Me.lbltsf_capbseworkloadthreshold)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbltsf_initfwdwrk)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDCe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Capital Employed in period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents lbltsf_initfwdwrk As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_capbseworkloadthreshold As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_timescapitalbase As System.Windows.Forms.Label
    Friend WithEvents lbltsf_workwon As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_fwdwrkafterbidding As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_capbseutilised As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
