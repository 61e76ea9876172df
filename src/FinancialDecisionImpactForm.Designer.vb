<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDIfd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDIfd))
        Me.Label36 = New System.Windows.Forms.Label
        Me.lbltsf_redcapbse = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbltsf_investredfd = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_addinc = New System.Windows.Forms.Label
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbltsf_divpaid = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_divperequity = New System.Windows.Forms.Label
        Me.lbltsf_inccapbse = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbltsf_investincfd = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl_addexp = New System.Windows.Forms.Label
        Me.lbl_netimpact = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(52, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(159, 16)
        Me.Label36.TabIndex = 319
        Me.Label36.Text = "ADDITIONAL INCOME"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_redcapbse
        '
        Me.lbltsf_redcapbse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_redcapbse.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_redcapbse.Location = New System.Drawing.Point(215, 30)
        Me.lbltsf_redcapbse.Name = "lbltsf_redcapbse"
        Me.lbltsf_redcapbse.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_redcapbse.TabIndex = 322
        Me.lbltsf_redcapbse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_redcapbse.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(53, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 13)
        Me.Label2.TabIndex = 321
        Me.Label2.Text = "Reducing the capital base:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(11, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 323
        Me.Label1.Text = "ADDITIONAL EXPENDITURE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investredfd
        '
        Me.lbltsf_investredfd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investredfd.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investredfd.Location = New System.Drawing.Point(215, 49)
        Me.lbltsf_investredfd.Name = "lbltsf_investredfd"
        Me.lbltsf_investredfd.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investredfd.TabIndex = 325
        Me.lbltsf_investredfd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investredfd.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(74, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 324
        Me.Label4.Text = "Reducing investments:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_addinc
        '
        Me.lbl_addinc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_addinc.ForeColor = System.Drawing.Color.Black
        Me.lbl_addinc.Location = New System.Drawing.Point(215, 68)
        Me.lbl_addinc.Name = "lbl_addinc"
        Me.lbl_addinc.Size = New System.Drawing.Size(75, 15)
        Me.lbl_addinc.TabIndex = 326
        Me.lbl_addinc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_addinc.UseMnemonic = False
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'lbltsf_divpaid
        '
        Me.lbltsf_divpaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_divpaid.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_divpaid.Location = New System.Drawing.Point(215, 124)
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
        Me.Label5.Location = New System.Drawing.Point(28, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(183, 13)
        Me.Label5.TabIndex = 327
        Me.Label5.Text = "Dividend paid to shareholders:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_divperequity
        '
        Me.lbl_divperequity.AutoSize = True
        Me.lbl_divperequity.ForeColor = System.Drawing.Color.Black
        Me.lbl_divperequity.Location = New System.Drawing.Point(295, 124)
        Me.lbl_divperequity.Name = "lbl_divperequity"
        Me.lbl_divperequity.Size = New System.Drawing.Size(127, 13)
        Me.lbl_divperequity.TabIndex = 329
        Me.lbl_divperequity.Text = "(###.# % of equity)"
        Me.lbl_divperequity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltsf_inccapbse
        '
        Me.lbltsf_inccapbse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_inccapbse.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_inccapbse.Location = New System.Drawing.Point(215, 143)
        Me.lbltsf_inccapbse.Name = "lbltsf_inccapbse"
        Me.lbltsf_inccapbse.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_inccapbse.TabIndex = 331
        Me.lbltsf_inccapbse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_inccapbse.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(45, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 13)
        Me.Label6.TabIndex = 330
        Me.Label6.Text = "Increasing the capital base:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investincfd
        '
        Me.lbltsf_investincfd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investincfd.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investincfd.Location = New System.Drawing.Point(215, 162)
        Me.lbltsf_investincfd.Name = "lbltsf_investincfd"
        Me.lbltsf_investincfd.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investincfd.TabIndex = 333
        Me.lbltsf_investincfd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investincfd.UseMnemonic = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(66, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 13)
        Me.Label8.TabIndex = 332
        Me.Label8.Text = "Increasing investments:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_addexp
        '
        Me.lbl_addexp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_addexp.ForeColor = System.Drawing.Color.Black
        Me.lbl_addexp.Location = New System.Drawing.Point(215, 181)
        Me.lbl_addexp.Name = "lbl_addexp"
        Me.lbl_addexp.Size = New System.Drawing.Size(75, 15)
        Me.lbl_addexp.TabIndex = 334
        Me.lbl_addexp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_addexp.UseMnemonic = False
        '
        'lbl_netimpact
        '
        Me.lbl_netimpact.BackColor = System.Drawing.Color.Yellow
        Me.lbl_netimpact.ForeColor = System.Drawing.Color.Black
        Me.lbl_netimpact.Location = New System.Drawing.Point(215, 222)
        Me.lbl_netimpact.Name = "lbl_netimpact"
        Me.lbl_netimpact.Size = New System.Drawing.Size(75, 15)
        Me.lbl_netimpact.TabIndex = 336
        Me.lbl_netimpact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_netimpact.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(130, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 335
        Me.Label7.Text = "Net impact:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FinancialDecisionImpactForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(445, 266)
        Me.Controls.Add(Me.lbl_netimpact)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_addexp)
        Me.Controls.Add(Me.lbltsf_investincfd)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbltsf_inccapbse)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_divperequity)
        Me.Controls.Add(Me.lbltsf_divpaid)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_addinc)
        Me.Controls.Add(Me.lbltsf_investredfd)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbltsf_redcapbse)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label36)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "FinancialDecisionImpactForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Impact of Financial Decisions on the Cash Account in period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_redcapbse As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_investredfd As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_addinc As System.Windows.Forms.Label
    Friend WithEvents lbltsf_divpaid As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_divperequity As System.Windows.Forms.Label
    Friend WithEvents lbltsf_inccapbse As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbltsf_investincfd As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_addexp As System.Windows.Forms.Label
    Friend WithEvents lbl_netimpact As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
