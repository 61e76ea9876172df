<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiFrmTemDDLats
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemDDLats))
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lbltoj_ownlabstart = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bindingsource_Tsf = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbltoj_ownlabnew = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbltoj_ownlabti = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbltoj_ownlabto = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbltoj_ownlabpay = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbltoj_ownlaballoc = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbltoj_sublabstart = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbltoj_sublabadd = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbltoj_sublabrel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbltoj_sublaballoc = New System.Windows.Forms.Label()
        Me.lbltoj_totlaballoc = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(282, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 16)
        Me.Label36.TabIndex = 319
        Me.Label36.Text = "OWN"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_ownlabstart
        '
        Me.lbltoj_ownlabstart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_ownlabstart.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_ownlabstart.Location = New System.Drawing.Point(328, 30)
        Me.lbltoj_ownlabstart.Name = "lbltoj_ownlabstart"
        Me.lbltoj_ownlabstart.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_ownlabstart.TabIndex = 322
        Me.lbltoj_ownlabstart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_ownlabstart.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(199, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 13)
        Me.Label2.TabIndex = 321
        Me.Label2.Text = "End previous period:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bindingsource_Tsf
        '
        Me.Bindingsource_Tsf.AllowNew = False
        Me.Bindingsource_Tsf.Sort = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(232, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 323
        Me.Label1.Text = "Increased by"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(243, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 324
        Me.Label3.Text = "Reduced by"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_ownlabnew
        '
        Me.lbltoj_ownlabnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_ownlabnew.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_ownlabnew.Location = New System.Drawing.Point(328, 77)
        Me.lbltoj_ownlabnew.Name = "lbltoj_ownlabnew"
        Me.lbltoj_ownlabnew.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_ownlabnew.TabIndex = 326
        Me.lbltoj_ownlabnew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_ownlabnew.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(183, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 13)
        Me.Label5.TabIndex = 325
        Me.Label5.Text = "Taking on new recruits:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_ownlabti
        '
        Me.lbltoj_ownlabti.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_ownlabti.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_ownlabti.Location = New System.Drawing.Point(328, 96)
        Me.lbltoj_ownlabti.Name = "lbltoj_ownlabti"
        Me.lbltoj_ownlabti.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_ownlabti.TabIndex = 328
        Me.lbltoj_ownlabti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_ownlabti.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(14, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(311, 13)
        Me.Label7.TabIndex = 327
        Me.Label7.Text = "Transferring labour from the Idle Labour Pool to site:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_ownlabto
        '
        Me.lbltoj_ownlabto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_ownlabto.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_ownlabto.Location = New System.Drawing.Point(328, 162)
        Me.lbltoj_ownlabto.Name = "lbltoj_ownlabto"
        Me.lbltoj_ownlabto.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_ownlabto.TabIndex = 332
        Me.lbltoj_ownlabto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_ownlabto.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(14, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(311, 13)
        Me.Label6.TabIndex = 331
        Me.Label6.Text = "Transferring labour from site to the Idle Labour Pool:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_ownlabpay
        '
        Me.lbltoj_ownlabpay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_ownlabpay.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_ownlabpay.Location = New System.Drawing.Point(328, 143)
        Me.lbltoj_ownlabpay.Name = "lbltoj_ownlabpay"
        Me.lbltoj_ownlabpay.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_ownlabpay.TabIndex = 330
        Me.lbltoj_ownlabpay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_ownlabpay.UseMnemonic = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(216, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 13)
        Me.Label9.TabIndex = 329
        Me.Label9.Text = "Paying off labour:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_ownlaballoc
        '
        Me.lbltoj_ownlaballoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_ownlaballoc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_ownlaballoc.Location = New System.Drawing.Point(328, 194)
        Me.lbltoj_ownlaballoc.Name = "lbltoj_ownlaballoc"
        Me.lbltoj_ownlaballoc.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_ownlaballoc.TabIndex = 333
        Me.lbltoj_ownlaballoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_ownlaballoc.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(212, 245)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 16)
        Me.Label4.TabIndex = 334
        Me.Label4.Text = "SUBCONTRACT"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_sublabstart
        '
        Me.lbltoj_sublabstart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_sublabstart.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_sublabstart.Location = New System.Drawing.Point(328, 267)
        Me.lbltoj_sublabstart.Name = "lbltoj_sublabstart"
        Me.lbltoj_sublabstart.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_sublabstart.TabIndex = 336
        Me.lbltoj_sublabstart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_sublabstart.UseMnemonic = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(199, 267)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 13)
        Me.Label10.TabIndex = 335
        Me.Label10.Text = "End previous period:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_sublabadd
        '
        Me.lbltoj_sublabadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_sublabadd.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_sublabadd.Location = New System.Drawing.Point(328, 314)
        Me.lbltoj_sublabadd.Name = "lbltoj_sublabadd"
        Me.lbltoj_sublabadd.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_sublabadd.TabIndex = 339
        Me.lbltoj_sublabadd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_sublabadd.UseMnemonic = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(142, 314)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(183, 13)
        Me.Label11.TabIndex = 338
        Me.Label11.Text = "Taking on new subcontractors:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(232, 295)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 13)
        Me.Label12.TabIndex = 337
        Me.Label12.Text = "Increased by"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_sublabrel
        '
        Me.lbltoj_sublabrel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltoj_sublabrel.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_sublabrel.Location = New System.Drawing.Point(328, 362)
        Me.lbltoj_sublabrel.Name = "lbltoj_sublabrel"
        Me.lbltoj_sublabrel.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_sublabrel.TabIndex = 342
        Me.lbltoj_sublabrel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_sublabrel.UseMnemonic = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(114, 362)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(211, 13)
        Me.Label13.TabIndex = 341
        Me.Label13.Text = "Laying off subcontractors from site:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(243, 344)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 340
        Me.Label14.Text = "Reduced by"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltoj_sublaballoc
        '
        Me.lbltoj_sublaballoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltoj_sublaballoc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_sublaballoc.Location = New System.Drawing.Point(328, 392)
        Me.lbltoj_sublaballoc.Name = "lbltoj_sublaballoc"
        Me.lbltoj_sublaballoc.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_sublaballoc.TabIndex = 343
        Me.lbltoj_sublaballoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_sublaballoc.UseMnemonic = False
        '
        'lbltoj_totlaballoc
        '
        Me.lbltoj_totlaballoc.BackColor = System.Drawing.Color.Yellow
        Me.lbltoj_totlaballoc.ForeColor = System.Drawing.Color.Black
        Me.lbltoj_totlaballoc.Location = New System.Drawing.Point(328, 444)
        Me.lbltoj_totlaballoc.Name = "lbltoj_totlaballoc"
        Me.lbltoj_totlaballoc.Size = New System.Drawing.Size(40, 15)
        Me.lbltoj_totlaballoc.TabIndex = 345
        Me.lbltoj_totlaballoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltoj_totlaballoc.UseMnemonic = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(281, 444)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 344
        Me.Label15.Text = "Total:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EiFrmTemDDLats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(391, 482)
        Me.Controls.Add(Me.lbltoj_totlaballoc)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbltoj_sublaballoc)
        Me.Controls.Add(Me.lbltoj_sublabrel)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbltoj_sublabadd)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbltoj_sublabstart)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbltoj_ownlaballoc)
        Me.Controls.Add(Me.lbltoj_ownlabto)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbltoj_ownlabpay)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbltoj_ownlabti)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbltoj_ownlabnew)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbltoj_ownlabstart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label36)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "EiFrmTemDDLats"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Labour Allocated To Site for Job XX in Period XX"
        CType(Me.Bindingsource_Tsf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bindingsource_Tsf As System.Windows.Forms.BindingSource
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_ownlabstart As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_ownlabnew As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_ownlabti As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_ownlabto As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_ownlabpay As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_ownlaballoc As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_sublabstart As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_sublabadd As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_sublabrel As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbltoj_sublaballoc As System.Windows.Forms.Label
    Friend WithEvents lbltoj_totlaballoc As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
