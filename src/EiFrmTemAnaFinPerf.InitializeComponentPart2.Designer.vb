Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lbltsf_fwdwrk.Location = New System.Drawing.Point(873, 24)
        Me.lbltsf_fwdwrk.Name = "lbltsf_fwdwrk"
        Me.lbltsf_fwdwrk.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_fwdwrk.TabIndex = 324
        Me.lbltsf_fwdwrk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_fwdwrk.UseMnemonic = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(757, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(114, 13)
        Me.Label19.TabIndex = 323
        Me.Label19.Text = "Forward workload:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Location = New System.Drawing.Point(743, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 18)
        Me.Label20.TabIndex = 322
        Me.Label20.Text = "FUTURE OUTLOOK"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_oppercosts
        '
        Me.lbl_oppercosts.AutoSize = True
        Me.lbl_oppercosts.ForeColor = System.Drawing.Color.Black
        Me.lbl_oppercosts.Location = New System.Drawing.Point(581, 121)
        Me.lbl_oppercosts.Name = "lbl_oppercosts"
        Me.lbl_oppercosts.Size = New System.Drawing.Size(134, 13)
        Me.lbl_oppercosts.TabIndex = 321
        Me.lbl_oppercosts.Text = "(##.# % of job costs)"
        Me.lbl_oppercosts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_opnit
        '
        Me.lbltsf_opnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_opnit.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_opnit.Location = New System.Drawing.Point(498, 119)
        Me.lbltsf_opnit.Name = "lbltsf_opnit"
        Me.lbltsf_opnit.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_opnit.TabIndex = 320
        Me.lbltsf_opnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_opnit.UseMnemonic = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(352, 119)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 13)
        Me.Label18.TabIndex = 319
        Me.Label18.Text = "Net operating profit:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_overdraftint
        '
        Me.lbltsf_overdraftint.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_overdraftint.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_overdraftint.Location = New System.Drawing.Point(498, 100)
        Me.lbltsf_overdraftint.Name = "lbltsf_overdraftint"
        Me.lbltsf_overdraftint.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_overdraftint.TabIndex = 318
        Me.lbltsf_overdraftint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_overdraftint.UseMnemonic = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(342, 100)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(150, 13)
        Me.Label17.TabIndex = 317
        Me.Label17.Text = "(less) Overdraft interest:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_creditint
        '
        Me.lbltsf_creditint.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_creditint.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_creditint.Location = New System.Drawing.Point(498, 81)
        Me.lbltsf_creditint.Name = "lbltsf_creditint"
        Me.lbltsf_creditint.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_creditint.TabIndex = 316
        Me.lbltsf_creditint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_creditint.UseMnemonic = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(361, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 13)
        Me.Label16.TabIndex = 315
        Me.Label16.Text = "(plus) Credit interest:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_corptaxpaid
        '
        Me.lbltsf_corptaxpaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_corptaxpaid.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_corptaxpaid.Location = New System.Drawing.Point(498, 62)
        Me.lbltsf_corptaxpaid.Name = "lbltsf_corptaxpaid"
        Me.lbltsf_corptaxpaid.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_corptaxpaid.TabIndex = 314
        Me.lbltsf_corptaxpaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_corptaxpaid.UseMnemonic = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(354, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 13)
        Me.Label15.TabIndex = 313
        Me.Label15.Text = "(less) Corporation tax:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_opbit
        '
        Me.lbltsf_opbit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_opbit.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_opbit.Location = New System.Drawing.Point(498, 43)
        Me.lbltsf_opbit.Name = "lbltsf_opbit"
        Me.lbltsf_opbit.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_opbit.TabIndex = 312
        Me.lbltsf_opbit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_opbit.UseMnemonic = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(337, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(155, 13)
        Me.Label14.TabIndex = 311
        Me.Label14.Text = "Gross operating profit:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ovhpercosts
        '
        Me.lbl_ovhpercosts.AutoSize = True
        Me.lbl_ovhpercosts.ForeColor = System.Drawing.Color.Black
        Me.lbl_ovhpercosts.Location = New System.Drawing.Point(603, 24)
        Me.lbl_ovhpercosts.Name = "lbl_ovhpercosts"
        Me.lbl_ovhpercosts.Size = New System.Drawing.Size(134, 13)
        Me.lbl_ovhpercosts.TabIndex = 310
        Me.lbl_ovhpercosts.Text = "(##.# % of job costs)"
        Me.lbl_ovhpercosts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_overheadcost
        '
        Me.lbltsf_overheadcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_overheadcost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_overheadcost.Location = New System.Drawing.Point(498, 24)
        Me.lbltsf_overheadcost.Name = "lbltsf_overheadcost"
        Me.lbltsf_overheadcost.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_overheadcost.TabIndex = 309
        Me.lbltsf_overheadcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_overheadcost.UseMnemonic = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(382, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 13)
        Me.Label12.TabIndex = 308
        Me.Label12.Text = "(less) Overheads:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(327, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(165, 13)
        Me.Label13.TabIndex = 307
        Me.Label13.Text = "COMPANY PERFORMANCE"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_gppercosts
        '
        Me.lbl_gppercosts.AutoSize = True
        Me.lbl_gppercosts.ForeColor = System.Drawing.Color.Black
        Me.lbl_gppercosts.Location = New System.Drawing.Point(242, 138)
        Me.lbl_gppercosts.Name = "lbl_gppercosts"
        Me.lbl_gppercosts.Size = New System.Drawing.Size(134, 13)
        Me.lbl_gppercosts.TabIndex = 306
        Me.lbl_gppercosts.Text = "(##.# % of job costs)"
        Me.lbl_gppercosts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_gp
        '
        Me.lbltsf_gp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_gp.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_gp.Location = New System.Drawing.Point(163, 138)
        Me.lbltsf_gp.Name = "lbltsf_gp"
        Me.lbltsf_gp.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_gp.TabIndex = 305
        Me.lbltsf_gp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_gp.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(78, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 304
        Me.Label7.Text = "Gross profit:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_jobcost
        '
        Me.lbltsf_jobcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_jobcost.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_jobcost.Location = New System.Drawing.Point(163, 119)
        Me.lbltsf_jobcost.Name = "lbltsf_jobcost"
        Me.lbltsf_jobcost.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_jobcost.TabIndex = 303
        Me.lbltsf_jobcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_jobcost.UseMnemonic = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(80, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 302
        Me.Label6.Text = "(less) costs:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_totalvalue
        '
        Me.lbl_totalvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_totalvalue.ForeColor = System.Drawing.Color.Black
        Me.lbl_totalvalue.Location = New System.Drawing.Point(163, 100)
        Me.lbl_totalvalue.Name = "lbl_totalvalue"
        Me.lbl_totalvalue.Size = New System.Drawing.Size(75, 15)
        Me.lbl_totalvalue.TabIndex = 301
        Me.lbl_totalvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_totalvalue.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(82, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 300
        Me.Label5.Text = "Total value:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_retrepaid
        '
        Me.lbltsf_retrepaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_retrepaid.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_retrepaid.Location = New System.Drawing.Point(163, 81)
        Me.lbltsf_retrepaid.Name = "lbltsf_retrepaid"
        Me.lbltsf_retrepaid.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_retrepaid.TabIndex = 299
        Me.lbltsf_retrepaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_retrepaid.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(51, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 13)
        Me.Label4.TabIndex = 298
        Me.Label4.Text = "Retention repaid:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_retheld
        '
        Me.lbltsf_retheld.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_retheld.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_retheld.Location = New System.Drawing.Point(163, 62)
        Me.lbltsf_retheld.Name = "lbltsf_retheld"
        Me.lbltsf_retheld.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_retheld.TabIndex = 297
        Me.lbltsf_retheld.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_retheld.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(27, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 13)
        Me.Label3.TabIndex = 296
        Me.Label3.Text = "(less) Retention held:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_bonusearlycomplete
        '
        Me.lbltsf_bonusearlycomplete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_bonusearlycomplete.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_bonusearlycomplete.Location = New System.Drawing.Point(163, 43)
        Me.lbltsf_bonusearlycomplete.Name = "lbltsf_bonusearlycomplete"
        Me.lbltsf_bonusearlycomplete.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_bonusearlycomplete.TabIndex = 295
        Me.lbltsf_bonusearlycomplete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_bonusearlycomplete.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 294
        Me.Label2.Text = "Early completion bonus:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_meaval
        '
        Me.lbltsf_meaval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_meaval.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_meaval.Location = New System.Drawing.Point(163, 23)
        Me.lbltsf_meaval.Name = "lbltsf_meaval"
        Me.lbltsf_meaval.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_meaval.TabIndex = 293
        Me.lbltsf_meaval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_meaval.UseMnemonic = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(55, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(102, 13)
        Me.Label51.TabIndex = 292
        Me.Label51.Text = "Measured value:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(30, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 13)
        Me.Label9.TabIndex = 291
        Me.Label9.Text = "JOB PERFORMANCE"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Op_Al
        '
        Me.Pan_Op_Al.Controls.Add(Me.Label33)
        Me.Pan_Op_Al.Controls.Add(Me.Label11)
        Me.Pan_Op_Al.Controls.Add(Me.Label10)
        Me.Pan_Op_Al.Controls.Add(Me.Pan_Op_Al_Details)
        Me.Pan_Op_Al.Controls.Add(Me.Label60)
        Me.Pan_Op_Al.Controls.Add(Me.DGV_Op_Al)
        Me.Pan_Op_Al.Location = New System.Drawing.Point(1, 32)
        Me.Pan_Op_Al.Name = "Pan_Op_Al"
        Me.Pan_Op_Al.Size = New System.Drawing.Size(982, 582)
        Me.Pan_Op_Al.TabIndex = 133
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(749, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(209, 15)
        Me.Label33.TabIndex = 175
        Me.Label33.Text = "Company value"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(468, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(209, 15)
        Me.Label11.TabIndex = 174
        Me.Label11.Text = "Investments"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(258, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(209, 15)
        Me.Label10.TabIndex = 173
        Me.Label10.Text = "Capital base"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Op_Al_Details
        '
        Me.Pan_Op_Al_Details.Controls.Add(Me.Btn_DD_Cv)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Btn_DD_Ir)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Btn_DD_Ce)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Btn_DD_Mrict)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Btn_DD_Ifd)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_compvalue)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_investval_2)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label48)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_capbseval_2)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label44)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_cashaccbal_2)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label37)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label40)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbl_ir)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_investval_1)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label43)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_investret)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label45)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_investredct)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label47)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_investredfd)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label34)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_investincfd)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label36)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_initinvestval)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label38)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label39)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_capbseval_1)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label32)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_capbsedeprate)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label31)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_capbseutilised)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_capbsedepval)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label28)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbl_capbsewhenbidding)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_redcapbse)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label29)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_inccapbse)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label27)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_initcapbseval)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label25)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_cashaccbal_1)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label26)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_opnit_b)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label24)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_investbustvalue)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label23)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbl_ifd)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label21)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label41)
        Me.Pan_Op_Al_Details.Controls.Add(Me.lbltsf_initcashaccbal)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label58)
        Me.Pan_Op_Al_Details.Controls.Add(Me.Label59)
        Me.Pan_Op_Al_Details.Location = New System.Drawing.Point(1, 387)
        Me.Pan_Op_Al_Details.Name = "Pan_Op_Al_Details"
        Me.Pan_Op_Al_Details.Size = New System.Drawing.Size(984, 183)
        Me.Pan_Op_Al_Details.TabIndex = 172
        Me.Pan_Op_Al_Details.Visible = False
        '
        'Btn_DD_Cv
        '
        Me.Btn_DD_Cv.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Cv.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Cv.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Cv.Location = New System.Drawing.Point(961, 81)
        Me.Btn_DD_Cv.Name = "Btn_DD_Cv"
        Me.Btn_DD_Cv.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Cv.TabIndex = 40
        Me.Btn_DD_Cv.Text = "?"
        Me.Btn_DD_Cv.UseMnemonic = False
        Me.Btn_DD_Cv.UseVisualStyleBackColor = False
        '
        'Btn_DD_Ir
        '
        Me.Btn_DD_Ir.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ir.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ir.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ir.Location = New System.Drawing.Point(756, 100)
        Me.Btn_DD_Ir.Name = "Btn_DD_Ir"
        Me.Btn_DD_Ir.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Ir.TabIndex = 38
        Me.Btn_DD_Ir.Text = "?"
        Me.Btn_DD_Ir.UseMnemonic = False
        Me.Btn_DD_Ir.UseVisualStyleBackColor = False
        '
        'Btn_DD_Ce
        '
        Me.Btn_DD_Ce.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ce.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ce.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ce.Location = New System.Drawing.Point(474, 99)
        Me.Btn_DD_Ce.Name = "Btn_DD_Ce"
        Me.Btn_DD_Ce.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Ce.TabIndex = 36
        Me.Btn_DD_Ce.Text = "?"
        Me.Btn_DD_Ce.UseMnemonic = False
        Me.Btn_DD_Ce.UseVisualStyleBackColor = False
        '
        'Btn_DD_Mrict
        '
        Me.Btn_DD_Mrict.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Mrict.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Mrict.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Mrict.Location = New System.Drawing.Point(266, 63)
        Me.Btn_DD_Mrict.Name = "Btn_DD_Mrict"
        Me.Btn_DD_Mrict.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Mrict.TabIndex = 34
        Me.Btn_DD_Mrict.Text = "?"
        Me.Btn_DD_Mrict.UseMnemonic = False
        Me.Btn_DD_Mrict.UseVisualStyleBackColor = False
        '
        'Btn_DD_Ifd
        '
        Me.Btn_DD_Ifd.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.Btn_DD_Ifd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_DD_Ifd.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_DD_Ifd.Location = New System.Drawing.Point(266, 43)
        Me.Btn_DD_Ifd.Name = "Btn_DD_Ifd"
        Me.Btn_DD_Ifd.Size = New System.Drawing.Size(20, 16)
        Me.Btn_DD_Ifd.TabIndex = 32
        Me.Btn_DD_Ifd.Text = "?"
        Me.Btn_DD_Ifd.UseMnemonic = False
        Me.Btn_DD_Ifd.UseVisualStyleBackColor = False
        '
        'lbltsf_compvalue
        '
        Me.lbltsf_compvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_compvalue.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_compvalue.Location = New System.Drawing.Point(882, 81)
        Me.lbltsf_compvalue.Name = "lbltsf_compvalue"
        Me.lbltsf_compvalue.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_compvalue.TabIndex = 353
        Me.lbltsf_compvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_compvalue.UseMnemonic = False
        '
        'lbltsf_investval_2
        '
        Me.lbltsf_investval_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investval_2.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investval_2.Location = New System.Drawing.Point(882, 62)
        Me.lbltsf_investval_2.Name = "lbltsf_investval_2"
        Me.lbltsf_investval_2.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investval_2.TabIndex = 351
        Me.lbltsf_investval_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investval_2.UseMnemonic = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(793, 62)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(83, 13)
        Me.Label48.TabIndex = 350
        Me.Label48.Text = "Investments:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_capbseval_2
        '
        Me.lbltsf_capbseval_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_capbseval_2.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbseval_2.Location = New System.Drawing.Point(882, 43)
        Me.lbltsf_capbseval_2.Name = "lbltsf_capbseval_2"
        Me.lbltsf_capbseval_2.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_capbseval_2.TabIndex = 349
        Me.lbltsf_capbseval_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_capbseval_2.UseMnemonic = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(793, 43)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(83, 13)
        Me.Label44.TabIndex = 348
        Me.Label44.Text = "Capital base:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_cashaccbal_2
        '
        Me.lbltsf_cashaccbal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_cashaccbal_2.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_cashaccbal_2.Location = New System.Drawing.Point(882, 24)
        Me.lbltsf_cashaccbal_2.Name = "lbltsf_cashaccbal_2"
        Me.lbltsf_cashaccbal_2.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_cashaccbal_2.TabIndex = 347
        Me.lbltsf_cashaccbal_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_cashaccbal_2.UseMnemonic = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(787, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(89, 13)
        Me.Label37.TabIndex = 346
        Me.Label37.Text = "Cash account:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.Location = New System.Drawing.Point(763, 5)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(113, 13)
        Me.Label40.TabIndex = 345
        Me.Label40.Text = "COMPANY VALUE"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ir
        '
        Me.lbl_ir.AutoSize = True
        Me.lbl_ir.ForeColor = System.Drawing.Color.Black
        Me.lbl_ir.Location = New System.Drawing.Point(776, 100)
        Me.lbl_ir.Name = "lbl_ir"
        Me.lbl_ir.Size = New System.Drawing.Size(60, 13)
        Me.lbl_ir.TabIndex = 344
        Me.lbl_ir.Text = "(#0.0 %)"
        Me.lbl_ir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltsf_investval_1
        '
        Me.lbltsf_investval_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_investval_1.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investval_1.Location = New System.Drawing.Point(675, 119)
        Me.lbltsf_investval_1.Name = "lbltsf_investval_1"
        Me.lbltsf_investval_1.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investval_1.TabIndex = 343
        Me.lbltsf_investval_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investval_1.UseMnemonic = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(559, 119)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 13)
        Me.Label43.TabIndex = 342
        Me.Label43.Text = "End of the period:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investret
        '
        Me.lbltsf_investret.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investret.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investret.Location = New System.Drawing.Point(675, 100)
        Me.lbltsf_investret.Name = "lbltsf_investret"
        Me.lbltsf_investret.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investret.TabIndex = 341
        Me.lbltsf_investret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investret.UseMnemonic = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(546, 100)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(122, 13)
        Me.Label45.TabIndex = 340
        Me.Label45.Text = "Investment returns:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investredct
        '
        Me.lbltsf_investredct.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investredct.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investredct.Location = New System.Drawing.Point(675, 81)
        Me.lbltsf_investredct.Name = "lbltsf_investredct"
        Me.lbltsf_investredct.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investredct.TabIndex = 339
        Me.lbltsf_investredct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investredct.UseMnemonic = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(492, 81)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(177, 13)
        Me.Label47.TabIndex = 338
        Me.Label47.Text = "Reduced by (ceased trading):"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investredfd
        '
        Me.lbltsf_investredfd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investredfd.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investredfd.Location = New System.Drawing.Point(675, 62)
        Me.lbltsf_investredfd.Name = "lbltsf_investredfd"
        Me.lbltsf_investredfd.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investredfd.TabIndex = 337
        Me.lbltsf_investredfd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investredfd.UseMnemonic = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(590, 62)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 13)
        Me.Label34.TabIndex = 336
        Me.Label34.Text = "Reduced by:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investincfd
        '
        Me.lbltsf_investincfd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investincfd.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investincfd.Location = New System.Drawing.Point(675, 43)
        Me.lbltsf_investincfd.Name = "lbltsf_investincfd"
        Me.lbltsf_investincfd.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investincfd.TabIndex = 335
        Me.lbltsf_investincfd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investincfd.UseMnemonic = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(582, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(87, 13)
        Me.Label36.TabIndex = 334
        Me.Label36.Text = "Increased by:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_initinvestval
        '
        Me.lbltsf_initinvestval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_initinvestval.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_initinvestval.Location = New System.Drawing.Point(675, 24)
        Me.lbltsf_initinvestval.Name = "lbltsf_initinvestval"
        Me.lbltsf_initinvestval.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_initinvestval.TabIndex = 333
        Me.lbltsf_initinvestval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_initinvestval.UseMnemonic = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(552, 24)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(117, 13)
        Me.Label38.TabIndex = 332
        Me.Label38.Text = "Start of the period:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.Location = New System.Drawing.Point(570, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(97, 13)
        Me.Label39.TabIndex = 331
        Me.Label39.Text = "INVESTMENTS"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_capbseval_1
        '
        Me.lbltsf_capbseval_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_capbseval_1.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbseval_1.Location = New System.Drawing.Point(395, 138)
        Me.lbltsf_capbseval_1.Name = "lbltsf_capbseval_1"
        Me.lbltsf_capbseval_1.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_capbseval_1.TabIndex = 330
        Me.lbltsf_capbseval_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_capbseval_1.UseMnemonic = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(301, 138)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 13)
        Me.Label32.TabIndex = 329
        Me.Label32.Text = "End of period:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_capbsedeprate
        '
        Me.lbltsf_capbsedeprate.AutoSize = True
        Me.lbltsf_capbsedeprate.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbsedeprate.Location = New System.Drawing.Point(471, 119)
        Me.lbltsf_capbsedeprate.Name = "lbltsf_capbsedeprate"
        Me.lbltsf_capbsedeprate.Size = New System.Drawing.Size(78, 13)
        Me.lbltsf_capbsedeprate.TabIndex = 328
        Me.lbltsf_capbsedeprate.Text = "(#0.0 % pa)"
        Me.lbltsf_capbsedeprate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(305, 119)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 13)
        Me.Label31.TabIndex = 327
        Me.Label31.Text = "Depreciation:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_capbseutilised
        '
        Me.lbltsf_capbseutilised.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_capbseutilised.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbseutilised.Location = New System.Drawing.Point(430, 100)
        Me.lbltsf_capbseutilised.Name = "lbltsf_capbseutilised"
        Me.lbltsf_capbseutilised.Size = New System.Drawing.Size(40, 15)
        Me.lbltsf_capbseutilised.TabIndex = 325
        Me.lbltsf_capbseutilised.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_capbseutilised.UseMnemonic = False
        '
        'lbltsf_capbsedepval
        '
        Me.lbltsf_capbsedepval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_capbsedepval.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_capbsedepval.Location = New System.Drawing.Point(395, 119)
        Me.lbltsf_capbsedepval.Name = "lbltsf_capbsedepval"
        Me.lbltsf_capbsedepval.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_capbsedepval.TabIndex = 324
        Me.lbltsf_capbsedepval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_capbsedepval.UseMnemonic = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(322, 100)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(67, 13)
        Me.Label28.TabIndex = 323
        Me.Label28.Text = "Utilisation:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_capbsewhenbidding
        '
        Me.lbl_capbsewhenbidding.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_capbsewhenbidding.ForeColor = System.Drawing.Color.Black
        Me.lbl_capbsewhenbidding.Location = New System.Drawing.Point(395, 81)
        Me.lbl_capbsewhenbidding.Name = "lbl_capbsewhenbidding"
        Me.lbl_capbsewhenbidding.Size = New System.Drawing.Size(75, 15)
        Me.lbl_capbsewhenbidding.TabIndex = 322
        Me.lbl_capbsewhenbidding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_capbsewhenbidding.UseMnemonic = False
        '
        'lbltsf_redcapbse
        '
        Me.lbltsf_redcapbse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_redcapbse.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_redcapbse.Location = New System.Drawing.Point(395, 62)
        Me.lbltsf_redcapbse.Name = "lbltsf_redcapbse"
        Me.lbltsf_redcapbse.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_redcapbse.TabIndex = 321
        Me.lbltsf_redcapbse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_redcapbse.UseMnemonic = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(310, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(79, 13)
        Me.Label29.TabIndex = 320
        Me.Label29.Text = "Reduced by:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_inccapbse
        '
        Me.lbltsf_inccapbse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_inccapbse.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_inccapbse.Location = New System.Drawing.Point(395, 43)
        Me.lbltsf_inccapbse.Name = "lbltsf_inccapbse"
        Me.lbltsf_inccapbse.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_inccapbse.TabIndex = 319
        Me.lbltsf_inccapbse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_inccapbse.UseMnemonic = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(302, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(87, 13)
        Me.Label27.TabIndex = 318
        Me.Label27.Text = "Increased by:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_initcapbseval
        '
        Me.lbltsf_initcapbseval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_initcapbseval.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_initcapbseval.Location = New System.Drawing.Point(395, 24)
        Me.lbltsf_initcapbseval.Name = "lbltsf_initcapbseval"
        Me.lbltsf_initcapbseval.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_initcapbseval.TabIndex = 317
        Me.lbltsf_initcapbseval.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_initcapbseval.UseMnemonic = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(294, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 13)
        Me.Label25.TabIndex = 316
        Me.Label25.Text = "Start of period:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_cashaccbal_1
        '
        Me.lbltsf_cashaccbal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbltsf_cashaccbal_1.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_cashaccbal_1.Location = New System.Drawing.Point(186, 100)
        Me.lbltsf_cashaccbal_1.Name = "lbltsf_cashaccbal_1"
        Me.lbltsf_cashaccbal_1.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_cashaccbal_1.TabIndex = 315
        Me.lbltsf_cashaccbal_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_cashaccbal_1.UseMnemonic = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(70, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 13)
        Me.Label26.TabIndex = 314
        Me.Label26.Text = "End of the period:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_opnit_b
        '
        Me.lbltsf_opnit_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_opnit_b.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_opnit_b.Location = New System.Drawing.Point(186, 81)
        Me.lbltsf_opnit_b.Name = "lbltsf_opnit_b"
        Me.lbltsf_opnit_b.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_opnit_b.TabIndex = 313
        Me.lbltsf_opnit_b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_opnit_b.UseMnemonic = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(57, 81)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(123, 13)
        Me.Label24.TabIndex = 312
        Me.Label24.Text = "Net operating profit:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltsf_investbustvalue
        '
        Me.lbltsf_investbustvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltsf_investbustvalue.ForeColor = System.Drawing.Color.Black
        Me.lbltsf_investbustvalue.Location = New System.Drawing.Point(186, 62)
        Me.lbltsf_investbustvalue.Name = "lbltsf_investbustvalue"
        Me.lbltsf_investbustvalue.Size = New System.Drawing.Size(75, 15)
        Me.lbltsf_investbustvalue.TabIndex = 311
        Me.lbltsf_investbustvalue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltsf_investbustvalue.UseMnemonic = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(6, 62)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(174, 13)
        Me.Label23.TabIndex = 310
        Me.Label23.Text = "Investments ceasing trading:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ifd
        '
        Me.lbl_ifd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_ifd.ForeColor = System.Drawing.Color.Black
        Me.lbl_ifd.Location = New System.Drawing.Point(186, 43)
        Me.lbl_ifd.Name = "lbl_ifd"
        Me.lbl_ifd.Size = New System.Drawing.Size(75, 15)
        Me.lbl_ifd.TabIndex = 309
        Me.lbl_ifd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_ifd.UseMnemonic = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 43)
    End Sub
End Class
