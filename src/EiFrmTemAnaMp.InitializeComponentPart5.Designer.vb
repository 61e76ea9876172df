Partial Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(89, 106)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(38, 13)
        Me.Label177.TabIndex = 413
        Me.Label177.Text = "Poor:"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_numclientrelsvpoor
        '
        Me.lbleyo_numclientrelsvpoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_numclientrelsvpoor.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_numclientrelsvpoor.Location = New System.Drawing.Point(222, 87)
        Me.lbleyo_numclientrelsvpoor.Name = "lbleyo_numclientrelsvpoor"
        Me.lbleyo_numclientrelsvpoor.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_numclientrelsvpoor.TabIndex = 412
        Me.lbleyo_numclientrelsvpoor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_numclientrelsvpoor
        '
        Me.lblhist_numclientrelsvpoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_numclientrelsvpoor.ForeColor = System.Drawing.Color.Black
        Me.lblhist_numclientrelsvpoor.Location = New System.Drawing.Point(155, 89)
        Me.lblhist_numclientrelsvpoor.Name = "lblhist_numclientrelsvpoor"
        Me.lblhist_numclientrelsvpoor.Size = New System.Drawing.Size(40, 15)
        Me.lblhist_numclientrelsvpoor.TabIndex = 411
        Me.lblhist_numclientrelsvpoor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Location = New System.Drawing.Point(58, 87)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(69, 13)
        Me.Label173.TabIndex = 410
        Me.Label173.Text = "Very poor:"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_numclientrelsepoor
        '
        Me.lbleyo_numclientrelsepoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_numclientrelsepoor.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_numclientrelsepoor.Location = New System.Drawing.Point(222, 68)
        Me.lbleyo_numclientrelsepoor.Name = "lbleyo_numclientrelsepoor"
        Me.lbleyo_numclientrelsepoor.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_numclientrelsepoor.TabIndex = 409
        Me.lbleyo_numclientrelsepoor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Location = New System.Drawing.Point(201, 51)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(61, 13)
        Me.Label172.TabIndex = 408
        Me.Label172.Text = "Currently"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_numclientrelsepoor
        '
        Me.lblhist_numclientrelsepoor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_numclientrelsepoor.ForeColor = System.Drawing.Color.Black
        Me.lblhist_numclientrelsepoor.Location = New System.Drawing.Point(155, 69)
        Me.lblhist_numclientrelsepoor.Name = "lblhist_numclientrelsepoor"
        Me.lblhist_numclientrelsepoor.Size = New System.Drawing.Size(40, 15)
        Me.lblhist_numclientrelsepoor.TabIndex = 407
        Me.lblhist_numclientrelsepoor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(121, 47)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(74, 20)
        Me.Label174.TabIndex = 406
        Me.Label174.Text = "End history"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(27, 68)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(100, 13)
        Me.Label168.TabIndex = 405
        Me.Label168.Text = "Extremely poor:"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label170.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label170.Location = New System.Drawing.Point(70, 11)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(224, 18)
        Me.Label170.TabIndex = 404
        Me.Label170.Text = "TYPES OF RELATIONSHIP FORMED"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox9
        '
        Me.ListBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox9.ForeColor = System.Drawing.Color.Black
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(908, 597)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(72, 17)
        Me.ListBox9.TabIndex = 6
        Me.ListBox9.Visible = False
        '
        'ListBox10
        '
        Me.ListBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox10.ForeColor = System.Drawing.Color.Black
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(865, 597)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(40, 17)
        Me.ListBox10.TabIndex = 4
        Me.ListBox10.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(221, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 22)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "THE HISTORY"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(211, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 22)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "END OF PERIOD 4"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(115, 43)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(102, 13)
        Me.Label51.TabIndex = 293
        Me.Label51.Text = "Company value:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(139, 62)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 13)
        Me.Label40.TabIndex = 294
        Me.Label40.Text = "Share price:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(103, 81)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(114, 13)
        Me.Label44.TabIndex = 295
        Me.Label44.Text = "Forward workload:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(115, 100)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(102, 13)
        Me.Label46.TabIndex = 296
        Me.Label46.Text = "Forward margin:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_compvalue
        '
        Me.lblhist_compvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_compvalue.ForeColor = System.Drawing.Color.Black
        Me.lblhist_compvalue.Location = New System.Drawing.Point(259, 43)
        Me.lblhist_compvalue.Name = "lblhist_compvalue"
        Me.lblhist_compvalue.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_compvalue.TabIndex = 297
        Me.lblhist_compvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_compvalue.UseMnemonic = False
        '
        'lblhist_shrprc
        '
        Me.lblhist_shrprc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_shrprc.ForeColor = System.Drawing.Color.Black
        Me.lblhist_shrprc.Location = New System.Drawing.Point(259, 62)
        Me.lblhist_shrprc.Name = "lblhist_shrprc"
        Me.lblhist_shrprc.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_shrprc.TabIndex = 298
        Me.lblhist_shrprc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_shrprc.UseMnemonic = False
        '
        'lblhist_fwdwrk
        '
        Me.lblhist_fwdwrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_fwdwrk.ForeColor = System.Drawing.Color.Black
        Me.lblhist_fwdwrk.Location = New System.Drawing.Point(259, 81)
        Me.lblhist_fwdwrk.Name = "lblhist_fwdwrk"
        Me.lblhist_fwdwrk.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_fwdwrk.TabIndex = 299
        Me.lblhist_fwdwrk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_fwdwrk.UseMnemonic = False
        '
        'lblhist_fwdmrg
        '
        Me.lblhist_fwdmrg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_fwdmrg.ForeColor = System.Drawing.Color.Black
        Me.lblhist_fwdmrg.Location = New System.Drawing.Point(259, 101)
        Me.lblhist_fwdmrg.Name = "lblhist_fwdmrg"
        Me.lblhist_fwdmrg.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_fwdmrg.TabIndex = 300
        Me.lblhist_fwdmrg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_fwdmrg.UseMnemonic = False
        '
        'Pan_Sh
        '
        Me.Pan_Sh.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Pan_Sh.Controls.Add(Me.Btn_Fi)
        Me.Pan_Sh.Controls.Add(Me.lbl_keytask)
        Me.Pan_Sh.Controls.Add(Me.Label39)
        Me.Pan_Sh.Controls.Add(Me.Label59)
        Me.Pan_Sh.Controls.Add(Me.Label58)
        Me.Pan_Sh.Controls.Add(Me.Label57)
        Me.Pan_Sh.Controls.Add(Me.Label56)
        Me.Pan_Sh.Controls.Add(Me.Label55)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgchgcompval)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgamtdivpaid)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgamtop)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgovhcost)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgamtgp)
        Me.Pan_Sh.Controls.Add(Me.Label36)
        Me.Pan_Sh.Controls.Add(Me.Label35)
        Me.Pan_Sh.Controls.Add(Me.Label34)
        Me.Pan_Sh.Controls.Add(Me.Label33)
        Me.Pan_Sh.Controls.Add(Me.Label31)
        Me.Pan_Sh.Controls.Add(Me.Label30)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_jobprofit)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgamtjobprofit)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgmrginworkwon)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgturnover)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgamtworkwon)
        Me.Pan_Sh.Controls.Add(Me.Label17)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_jbfwon)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgnumjobswon)
        Me.Pan_Sh.Controls.Add(Me.Label29)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_capbseutilised)
        Me.Pan_Sh.Controls.Add(Me.Label32)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_avgcapbse)
        Me.Pan_Sh.Controls.Add(Me.Label54)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_mrkpreqshare)
        Me.Pan_Sh.Controls.Add(Me.lbl_fwdmrgperjobcost)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_incshrprc)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_inccompval)
        Me.Pan_Sh.Controls.Add(Me.lbl_shpxtox)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_fwdmrg)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_fwdwrk)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_shrprc)
        Me.Pan_Sh.Controls.Add(Me.lbleyo_compvalue)
        Me.Pan_Sh.Controls.Add(Me.lbl_sheop)
        Me.Pan_Sh.Controls.Add(Me.Label3)
        Me.Pan_Sh.Location = New System.Drawing.Point(379, 0)
        Me.Pan_Sh.Name = "Pan_Sh"
        Me.Pan_Sh.Size = New System.Drawing.Size(596, 610)
        Me.Pan_Sh.TabIndex = 301
        '
        'Btn_Fi
        '
        Me.Btn_Fi.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_Fi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Fi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Fi.Location = New System.Drawing.Point(329, 3)
        Me.Btn_Fi.Name = "Btn_Fi"
        Me.Btn_Fi.Size = New System.Drawing.Size(171, 19)
        Me.Btn_Fi.TabIndex = 401
        Me.Btn_Fi.Text = "SUMMARY INFORMATION"
        Me.Btn_Fi.UseVisualStyleBackColor = False
        '
        'lbl_keytask
        '
        Me.lbl_keytask.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_keytask.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_keytask.ForeColor = System.Drawing.Color.Black
        Me.lbl_keytask.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_keytask.Location = New System.Drawing.Point(329, 52)
        Me.lbl_keytask.Name = "lbl_keytask"
        Me.lbl_keytask.Size = New System.Drawing.Size(253, 536)
        Me.lbl_keytask.TabIndex = 400
        Me.lbl_keytask.Text = "Profile"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(329, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(171, 22)
        Me.Label39.TabIndex = 399
        Me.Label39.Text = "GROWING THE BUSINESS"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(135, 590)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(74, 13)
        Me.Label59.TabIndex = 398
        Me.Label59.Text = "each period"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(135, 545)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 13)
        Me.Label58.TabIndex = 397
        Me.Label58.Text = "each period"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(135, 500)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(74, 13)
        Me.Label57.TabIndex = 396
        Me.Label57.Text = "each period"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(135, 481)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(74, 13)
        Me.Label56.TabIndex = 395
        Me.Label56.Text = "each period"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(135, 462)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 13)
        Me.Label55.TabIndex = 394
        Me.Label55.Text = "each period"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_avgchgcompval
        '
        Me.lbleyo_avgchgcompval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgchgcompval.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgchgcompval.Location = New System.Drawing.Point(52, 590)
        Me.lbleyo_avgchgcompval.Name = "lbleyo_avgchgcompval"
        Me.lbleyo_avgchgcompval.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgchgcompval.TabIndex = 393
        Me.lbleyo_avgchgcompval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgchgcompval.UseMnemonic = False
        '
        'lbleyo_avgamtdivpaid
        '
        Me.lbleyo_avgamtdivpaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgamtdivpaid.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgamtdivpaid.Location = New System.Drawing.Point(52, 545)
        Me.lbleyo_avgamtdivpaid.Name = "lbleyo_avgamtdivpaid"
        Me.lbleyo_avgamtdivpaid.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgamtdivpaid.TabIndex = 392
        Me.lbleyo_avgamtdivpaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgamtdivpaid.UseMnemonic = False
        '
        'lbleyo_avgamtop
        '
        Me.lbleyo_avgamtop.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgamtop.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgamtop.Location = New System.Drawing.Point(52, 500)
        Me.lbleyo_avgamtop.Name = "lbleyo_avgamtop"
        Me.lbleyo_avgamtop.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgamtop.TabIndex = 391
        Me.lbleyo_avgamtop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgamtop.UseMnemonic = False
        '
        'lbleyo_avgovhcost
        '
        Me.lbleyo_avgovhcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgovhcost.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgovhcost.Location = New System.Drawing.Point(52, 481)
        Me.lbleyo_avgovhcost.Name = "lbleyo_avgovhcost"
        Me.lbleyo_avgovhcost.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgovhcost.TabIndex = 390
        Me.lbleyo_avgovhcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgovhcost.UseMnemonic = False
        '
        'lbleyo_avgamtgp
        '
        Me.lbleyo_avgamtgp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgamtgp.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgamtgp.Location = New System.Drawing.Point(52, 462)
        Me.lbleyo_avgamtgp.Name = "lbleyo_avgamtgp"
        Me.lbleyo_avgamtgp.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgamtgp.TabIndex = 389
        Me.lbleyo_avgamtgp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgamtgp.UseMnemonic = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(135, 417)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 13)
        Me.Label36.TabIndex = 383
        Me.Label36.Text = "% of job cost"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(135, 334)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(83, 13)
        Me.Label35.TabIndex = 382
        Me.Label35.Text = "% of job cost"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(135, 398)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(74, 13)
        Me.Label34.TabIndex = 381
        Me.Label34.Text = "each period"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(135, 379)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 13)
        Me.Label33.TabIndex = 380
        Me.Label33.Text = "each period"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(135, 315)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 13)
        Me.Label31.TabIndex = 379
        Me.Label31.Text = "each period"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(135, 277)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 13)
        Me.Label30.TabIndex = 378
        Me.Label30.Text = "each period"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_jobprofit
        '
        Me.lbleyo_jobprofit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_jobprofit.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_jobprofit.Location = New System.Drawing.Point(92, 417)
        Me.lbleyo_jobprofit.Name = "lbleyo_jobprofit"
        Me.lbleyo_jobprofit.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_jobprofit.TabIndex = 376
        Me.lbleyo_jobprofit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_jobprofit.UseMnemonic = False
        '
        'lbleyo_avgamtjobprofit
        '
        Me.lbleyo_avgamtjobprofit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgamtjobprofit.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgamtjobprofit.Location = New System.Drawing.Point(52, 398)
        Me.lbleyo_avgamtjobprofit.Name = "lbleyo_avgamtjobprofit"
        Me.lbleyo_avgamtjobprofit.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgamtjobprofit.TabIndex = 377
        Me.lbleyo_avgamtjobprofit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgamtjobprofit.UseMnemonic = False
        '
        'lbleyo_avgmrginworkwon
        '
        Me.lbleyo_avgmrginworkwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgmrginworkwon.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgmrginworkwon.Location = New System.Drawing.Point(52, 334)
        Me.lbleyo_avgmrginworkwon.Name = "lbleyo_avgmrginworkwon"
        Me.lbleyo_avgmrginworkwon.Size = New System.Drawing.Size(80, 14)
        Me.lbleyo_avgmrginworkwon.TabIndex = 369
        Me.lbleyo_avgmrginworkwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgmrginworkwon.UseMnemonic = False
        '
        'lbleyo_avgturnover
        '
        Me.lbleyo_avgturnover.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgturnover.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgturnover.Location = New System.Drawing.Point(52, 379)
        Me.lbleyo_avgturnover.Name = "lbleyo_avgturnover"
        Me.lbleyo_avgturnover.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgturnover.TabIndex = 375
        Me.lbleyo_avgturnover.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgturnover.UseMnemonic = False
        '
        'lbleyo_avgamtworkwon
        '
        Me.lbleyo_avgamtworkwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgamtworkwon.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgamtworkwon.Location = New System.Drawing.Point(52, 315)
        Me.lbleyo_avgamtworkwon.Name = "lbleyo_avgamtworkwon"
        Me.lbleyo_avgamtworkwon.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgamtworkwon.TabIndex = 368
        Me.lbleyo_avgamtworkwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgamtworkwon.UseMnemonic = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(135, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(188, 13)
        Me.Label17.TabIndex = 367
        Me.Label17.Text = "% of jobs bid for that were won"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_jbfwon
        '
        Me.lbleyo_jbfwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_jbfwon.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_jbfwon.Location = New System.Drawing.Point(92, 296)
        Me.lbleyo_jbfwon.Name = "lbleyo_jbfwon"
        Me.lbleyo_jbfwon.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_jbfwon.TabIndex = 366
        Me.lbleyo_jbfwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_jbfwon.UseMnemonic = False
        '
        'lbleyo_avgnumjobswon
        '
        Me.lbleyo_avgnumjobswon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgnumjobswon.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgnumjobswon.Location = New System.Drawing.Point(92, 277)
        Me.lbleyo_avgnumjobswon.Name = "lbleyo_avgnumjobswon"
        Me.lbleyo_avgnumjobswon.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_avgnumjobswon.TabIndex = 364
        Me.lbleyo_avgnumjobswon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgnumjobswon.UseMnemonic = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(135, 232)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 363
        Me.Label29.Text = "%"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_capbseutilised
        '
        Me.lbleyo_capbseutilised.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_capbseutilised.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_capbseutilised.Location = New System.Drawing.Point(92, 232)
        Me.lbleyo_capbseutilised.Name = "lbleyo_capbseutilised"
        Me.lbleyo_capbseutilised.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_capbseutilised.TabIndex = 362
        Me.lbleyo_capbseutilised.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_capbseutilised.UseMnemonic = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(135, 213)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 13)
        Me.Label32.TabIndex = 361
        Me.Label32.Text = "each period"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_avgcapbse
        '
        Me.lbleyo_avgcapbse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_avgcapbse.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_avgcapbse.Location = New System.Drawing.Point(52, 213)
        Me.lbleyo_avgcapbse.Name = "lbleyo_avgcapbse"
        Me.lbleyo_avgcapbse.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_avgcapbse.TabIndex = 360
        Me.lbleyo_avgcapbse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_avgcapbse.UseMnemonic = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(135, 167)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(178, 13)
        Me.Label54.TabIndex = 359
        Me.Label54.Text = "% of overall market identified"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_mrkpreqshare
        '
        Me.lbleyo_mrkpreqshare.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqshare.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqshare.Location = New System.Drawing.Point(92, 167)
        Me.lbleyo_mrkpreqshare.Name = "lbleyo_mrkpreqshare"
        Me.lbleyo_mrkpreqshare.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqshare.TabIndex = 358
        Me.lbleyo_mrkpreqshare.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqshare.UseMnemonic = False
        '
        'lbl_fwdmrgperjobcost
        '
        Me.lbl_fwdmrgperjobcost.AutoSize = True
        Me.lbl_fwdmrgperjobcost.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fwdmrgperjobcost.ForeColor = System.Drawing.Color.Black
        Me.lbl_fwdmrgperjobcost.Location = New System.Drawing.Point(135, 100)
        Me.lbl_fwdmrgperjobcost.Name = "lbl_fwdmrgperjobcost"
        Me.lbl_fwdmrgperjobcost.Size = New System.Drawing.Size(121, 13)
        Me.lbl_fwdmrgperjobcost.TabIndex = 351
        Me.lbl_fwdmrgperjobcost.Text = "(XX.X% of job cost)"
        Me.lbl_fwdmrgperjobcost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_incshrprc
        '
        Me.lbleyo_incshrprc.AutoSize = True
        Me.lbleyo_incshrprc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleyo_incshrprc.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_incshrprc.Location = New System.Drawing.Point(135, 62)
        Me.lbleyo_incshrprc.Name = "lbleyo_incshrprc"
        Me.lbleyo_incshrprc.Size = New System.Drawing.Size(45, 13)
        Me.lbleyo_incshrprc.TabIndex = 350
        Me.lbleyo_incshrprc.Text = "XXX%"
        Me.lbleyo_incshrprc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_inccompval
        '
        Me.lbleyo_inccompval.AutoSize = True
        Me.lbleyo_inccompval.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleyo_inccompval.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_inccompval.Location = New System.Drawing.Point(135, 43)
        Me.lbleyo_inccompval.Name = "lbleyo_inccompval"
        Me.lbleyo_inccompval.Size = New System.Drawing.Size(45, 13)
        Me.lbleyo_inccompval.TabIndex = 349
        Me.lbleyo_inccompval.Text = "XXX%"
        Me.lbleyo_inccompval.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_shpxtox
        '
        Me.lbl_shpxtox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_shpxtox.ForeColor = System.Drawing.Color.Black
        Me.lbl_shpxtox.Location = New System.Drawing.Point(6, 126)
        Me.lbl_shpxtox.Name = "lbl_shpxtox"
        Me.lbl_shpxtox.Size = New System.Drawing.Size(126, 22)
        Me.lbl_shpxtox.TabIndex = 348
        Me.lbl_shpxtox.Text = "PERIODS XX TO XX"
        Me.lbl_shpxtox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_fwdmrg
        '
        Me.lbleyo_fwdmrg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_fwdmrg.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_fwdmrg.Location = New System.Drawing.Point(52, 100)
        Me.lbleyo_fwdmrg.Name = "lbleyo_fwdmrg"
        Me.lbleyo_fwdmrg.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_fwdmrg.TabIndex = 347
        Me.lbleyo_fwdmrg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_fwdmrg.UseMnemonic = False
        '
        'lbleyo_fwdwrk
        '
        Me.lbleyo_fwdwrk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_fwdwrk.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_fwdwrk.Location = New System.Drawing.Point(52, 81)
        Me.lbleyo_fwdwrk.Name = "lbleyo_fwdwrk"
        Me.lbleyo_fwdwrk.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_fwdwrk.TabIndex = 346
        Me.lbleyo_fwdwrk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_fwdwrk.UseMnemonic = False
        '
        'lbleyo_shrprc
        '
        Me.lbleyo_shrprc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_shrprc.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_shrprc.Location = New System.Drawing.Point(52, 62)
        Me.lbleyo_shrprc.Name = "lbleyo_shrprc"
        Me.lbleyo_shrprc.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_shrprc.TabIndex = 345
        Me.lbleyo_shrprc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_shrprc.UseMnemonic = False
        '
        'lbleyo_compvalue
        '
        Me.lbleyo_compvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_compvalue.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_compvalue.Location = New System.Drawing.Point(52, 43)
        Me.lbleyo_compvalue.Name = "lbleyo_compvalue"
        Me.lbleyo_compvalue.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_compvalue.TabIndex = 344
        Me.lbleyo_compvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_compvalue.UseMnemonic = False
        '
        'lbl_sheop
        '
        Me.lbl_sheop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sheop.ForeColor = System.Drawing.Color.Black
        Me.lbl_sheop.Location = New System.Drawing.Point(0, 21)
        Me.lbl_sheop.Name = "lbl_sheop"
        Me.lbl_sheop.Size = New System.Drawing.Size(132, 22)
        Me.lbl_sheop.TabIndex = 57
        Me.lbl_sheop.Text = "END OF PERIOD XX"
        Me.lbl_sheop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 22)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "SINCE HISTORY"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(218, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 22)
        Me.Label2.TabIndex = 302
        Me.Label2.Text = "DURING HISTORY"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(106, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 303
        Me.Label4.Text = "Identifying jobs"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(130, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 304
        Me.Label5.Text = "Market share:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_mrkpreqshare
        '
        Me.lblhist_mrkpreqshare.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_mrkpreqshare.ForeColor = System.Drawing.Color.Black
        Me.lblhist_mrkpreqshare.Location = New System.Drawing.Point(298, 167)
        Me.lblhist_mrkpreqshare.Name = "lblhist_mrkpreqshare"
        Me.lblhist_mrkpreqshare.Size = New System.Drawing.Size(40, 15)
        Me.lblhist_mrkpreqshare.TabIndex = 308
        Me.lblhist_mrkpreqshare.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_mrkpreqshare.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(344, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 352
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(117, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 353
        Me.Label7.Text = "Infrastructure"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(85, 213)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(132, 13)
        Me.Label8.TabIndex = 354
        Me.Label8.Text = "Average capital base:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_avgcapbse
        '
        Me.lblhist_avgcapbse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_avgcapbse.ForeColor = System.Drawing.Color.Black
        Me.lblhist_avgcapbse.Location = New System.Drawing.Point(258, 213)
        Me.lblhist_avgcapbse.Name = "lblhist_avgcapbse"
        Me.lblhist_avgcapbse.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_avgcapbse.TabIndex = 355
        Me.lblhist_avgcapbse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_avgcapbse.UseMnemonic = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(27, 232)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(190, 13)
        Me.Label81.TabIndex = 356
        Me.Label81.Text = "Average capital base utilisation:"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_capbseutilised
        '
        Me.lblhist_capbseutilised.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_capbseutilised.ForeColor = System.Drawing.Color.Black
        Me.lblhist_capbseutilised.Location = New System.Drawing.Point(298, 232)
        Me.lblhist_capbseutilised.Name = "lblhist_capbseutilised"
        Me.lblhist_capbseutilised.Size = New System.Drawing.Size(40, 15)
        Me.lblhist_capbseutilised.TabIndex = 357
        Me.lblhist_capbseutilised.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_capbseutilised.UseMnemonic = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(344, 232)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 13)
        Me.Label42.TabIndex = 358
        Me.Label42.Text = "%"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(126, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 13)
        Me.Label9.TabIndex = 359
        Me.Label9.Text = "Procurement"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(39, 277)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 13)
        Me.Label11.TabIndex = 360
        Me.Label11.Text = "Average number of jobs won:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_avgnumjobswon
        '
        Me.lblhist_avgnumjobswon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_avgnumjobswon.ForeColor = System.Drawing.Color.Black
        Me.lblhist_avgnumjobswon.Location = New System.Drawing.Point(298, 277)
        Me.lblhist_avgnumjobswon.Name = "lblhist_avgnumjobswon"
        Me.lblhist_avgnumjobswon.Size = New System.Drawing.Size(40, 15)
        Me.lblhist_avgnumjobswon.TabIndex = 361
        Me.lblhist_avgnumjobswon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_avgnumjobswon.UseMnemonic = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(115, 296)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 362
        Me.Label12.Text = "Bidding success:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(48, 315)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(169, 13)
        Me.Label13.TabIndex = 363
        Me.Label13.Text = "Average value of work won:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(94, 334)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 13)
        Me.Label15.TabIndex = 364
        Me.Label15.Text = "Margin in work won:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_jbfwon
        '
        Me.lblhist_jbfwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_jbfwon.ForeColor = System.Drawing.Color.Black
        Me.lblhist_jbfwon.Location = New System.Drawing.Point(298, 296)
        Me.lblhist_jbfwon.Name = "lblhist_jbfwon"
        Me.lblhist_jbfwon.Size = New System.Drawing.Size(40, 15)
        Me.lblhist_jbfwon.TabIndex = 365
        Me.lblhist_jbfwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_jbfwon.UseMnemonic = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(344, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 366
        Me.Label16.Text = "%"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblhist_avgamtworkwon
        '
        Me.lblhist_avgamtworkwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_avgamtworkwon.ForeColor = System.Drawing.Color.Black
        Me.lblhist_avgamtworkwon.Location = New System.Drawing.Point(258, 315)
        Me.lblhist_avgamtworkwon.Name = "lblhist_avgamtworkwon"
        Me.lblhist_avgamtworkwon.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_avgamtworkwon.TabIndex = 367
        Me.lblhist_avgamtworkwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_avgamtworkwon.UseMnemonic = False
        '
        'lblhist_avgmrginworkwon
        '
        Me.lblhist_avgmrginworkwon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_avgmrginworkwon.ForeColor = System.Drawing.Color.Black
        Me.lblhist_avgmrginworkwon.Location = New System.Drawing.Point(258, 334)
        Me.lblhist_avgmrginworkwon.Name = "lblhist_avgmrginworkwon"
        Me.lblhist_avgmrginworkwon.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_avgmrginworkwon.TabIndex = 368
        Me.lblhist_avgmrginworkwon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_avgmrginworkwon.UseMnemonic = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(106, 360)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(111, 13)
        Me.Label18.TabIndex = 369
        Me.Label18.Text = "Job Progression"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(104, 379)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(113, 13)
        Me.Label20.TabIndex = 370
        Me.Label20.Text = "Average turnover:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_avgturnover
        '
        Me.lblhist_avgturnover.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))

    End Sub
End Class
