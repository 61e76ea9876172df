Partial Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiFrmTemAnaMp))
        '
        'lblhist_avgturnover
        '
        Me.lblhist_avgturnover.ForeColor = System.Drawing.Color.Black
        Me.lblhist_avgturnover.Location = New System.Drawing.Point(258, 379)
        Me.lblhist_avgturnover.Name = "lblhist_avgturnover"
        Me.lblhist_avgturnover.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_avgturnover.TabIndex = 371
        Me.lblhist_avgturnover.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_avgturnover.UseMnemonic = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(54, 398)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 372
        Me.Label23.Text = "Average amount job profit:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_avgamtjobprofit
        '
        Me.lblhist_avgamtjobprofit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_avgamtjobprofit.ForeColor = System.Drawing.Color.Black
        Me.lblhist_avgamtjobprofit.Location = New System.Drawing.Point(258, 398)
        Me.lblhist_avgamtjobprofit.Name = "lblhist_avgamtjobprofit"
        Me.lblhist_avgamtjobprofit.Size = New System.Drawing.Size(80, 15)
        Me.lblhist_avgamtjobprofit.TabIndex = 373
        Me.lblhist_avgamtjobprofit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_avgamtjobprofit.UseMnemonic = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(152, 417)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 13)
        Me.Label25.TabIndex = 374
        Me.Label25.Text = "Job profit:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhist_jobprofit
        '
        Me.lblhist_jobprofit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblhist_jobprofit.ForeColor = System.Drawing.Color.Black
        Me.lblhist_jobprofit.Location = New System.Drawing.Point(298, 417)
        Me.lblhist_jobprofit.Name = "lblhist_jobprofit"
        Me.lblhist_jobprofit.Size = New System.Drawing.Size(40, 15)
        Me.lblhist_jobprofit.TabIndex = 372
        Me.lblhist_jobprofit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblhist_jobprofit.UseMnemonic = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(344, 417)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 375
        Me.Label28.Text = "%"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(69, 443)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(148, 13)
        Me.Label19.TabIndex = 376
        Me.Label19.Text = "Company Profitability"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(85, 526)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(132, 13)
        Me.Label21.TabIndex = 377
        Me.Label21.Text = "Dividend Payments"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(42, 571)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(175, 13)
        Me.Label22.TabIndex = 378
        Me.Label22.Text = "Change in Company Value"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(7, 590)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(210, 13)
        Me.Label24.TabIndex = 379
        Me.Label24.Text = "Average change in company value:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(41, 462)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(176, 13)
        Me.Label26.TabIndex = 380
        Me.Label26.Text = "Average amount gross profit:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(25, 481)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(192, 13)
        Me.Label27.TabIndex = 381
        Me.Label27.Text = "Average amount overhead cost:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(18, 500)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(199, 13)
        Me.Label37.TabIndex = 382
        Me.Label37.Text = "Average amount operating profit:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(77, 545)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(140, 13)
        Me.Label38.TabIndex = 383
        Me.Label38.Text = "Average dividend paid:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pan_Ps
        '
        Me.Pan_Ps.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pan_Ps.Controls.Add(Me.Label38)
        Me.Pan_Ps.Controls.Add(Me.Label37)
        Me.Pan_Ps.Controls.Add(Me.Label27)
        Me.Pan_Ps.Controls.Add(Me.Label26)
        Me.Pan_Ps.Controls.Add(Me.Label24)
        Me.Pan_Ps.Controls.Add(Me.Label22)
        Me.Pan_Ps.Controls.Add(Me.Label21)
        Me.Pan_Ps.Controls.Add(Me.Label19)
        Me.Pan_Ps.Controls.Add(Me.Label28)
        Me.Pan_Ps.Controls.Add(Me.lblhist_jobprofit)
        Me.Pan_Ps.Controls.Add(Me.Label25)
        Me.Pan_Ps.Controls.Add(Me.lblhist_avgamtjobprofit)
        Me.Pan_Ps.Controls.Add(Me.Label23)
        Me.Pan_Ps.Controls.Add(Me.lblhist_avgturnover)
        Me.Pan_Ps.Controls.Add(Me.Label20)
        Me.Pan_Ps.Controls.Add(Me.Label18)
        Me.Pan_Ps.Controls.Add(Me.lblhist_avgmrginworkwon)
        Me.Pan_Ps.Controls.Add(Me.lblhist_avgamtworkwon)
        Me.Pan_Ps.Controls.Add(Me.Label16)
        Me.Pan_Ps.Controls.Add(Me.lblhist_jbfwon)
        Me.Pan_Ps.Controls.Add(Me.Label15)
        Me.Pan_Ps.Controls.Add(Me.Label13)
        Me.Pan_Ps.Controls.Add(Me.Label12)
        Me.Pan_Ps.Controls.Add(Me.lblhist_avgnumjobswon)
        Me.Pan_Ps.Controls.Add(Me.Label11)
        Me.Pan_Ps.Controls.Add(Me.Label9)
        Me.Pan_Ps.Controls.Add(Me.Label42)
        Me.Pan_Ps.Controls.Add(Me.lblhist_capbseutilised)
        Me.Pan_Ps.Controls.Add(Me.Label81)
        Me.Pan_Ps.Controls.Add(Me.lblhist_avgcapbse)
        Me.Pan_Ps.Controls.Add(Me.Label8)
        Me.Pan_Ps.Controls.Add(Me.Label7)
        Me.Pan_Ps.Controls.Add(Me.Label6)
        Me.Pan_Ps.Controls.Add(Me.lblhist_mrkpreqshare)
        Me.Pan_Ps.Controls.Add(Me.Label5)
        Me.Pan_Ps.Controls.Add(Me.Label4)
        Me.Pan_Ps.Controls.Add(Me.Label2)
        Me.Pan_Ps.Controls.Add(Me.Pan_Sh)
        Me.Pan_Ps.Controls.Add(Me.lblhist_fwdmrg)
        Me.Pan_Ps.Controls.Add(Me.lblhist_fwdwrk)
        Me.Pan_Ps.Controls.Add(Me.lblhist_shrprc)
        Me.Pan_Ps.Controls.Add(Me.lblhist_compvalue)
        Me.Pan_Ps.Controls.Add(Me.Label46)
        Me.Pan_Ps.Controls.Add(Me.Label44)
        Me.Pan_Ps.Controls.Add(Me.Label40)
        Me.Pan_Ps.Controls.Add(Me.Label51)
        Me.Pan_Ps.Controls.Add(Me.Label1)
        Me.Pan_Ps.Controls.Add(Me.Label10)
        Me.Pan_Ps.Location = New System.Drawing.Point(5, 56)
        Me.Pan_Ps.Name = "Pan_Ps"
        Me.Pan_Ps.Size = New System.Drawing.Size(982, 615)
        Me.Pan_Ps.TabIndex = 386
        '
        'BidOverheadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.lbl_choice_ps)
        Me.Controls.Add(Me.lbl_choice_kpi)
        Me.Controls.Add(Me.Menu_Main)
        Me.Controls.Add(Me.Pan_Fi)
        Me.Controls.Add(Me.Pan_Ps)
        Me.Controls.Add(Me.Pan_Kpi)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "BidOverheadForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Measuring Performance"
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        CType(Me.Dgv_Results_Pi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Tpr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Kpi.ResumeLayout(False)
        Me.Pan_Fi.ResumeLayout(False)
        Me.FilterProPanel.ResumeLayout(False)
        Me.FilterProPanel.PerformLayout()
        Me.Pan_Fi_Ovh.ResumeLayout(False)
        Me.Pan_Fi_Ovh.PerformLayout()
        CType(Me.Dgv_Results_Ovh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bindingsource_Ovh1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Fi_Job.ResumeLayout(False)
        Me.Pan_Fi_Job.PerformLayout()
        Me.ClientFilterPanel.ResumeLayout(False)
        Me.ClientFilterPanel.PerformLayout()
        CType(Me.ClientRelsGridTwo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Cr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientRelsGridOne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Cr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Sh.ResumeLayout(False)
        Me.Pan_Sh.PerformLayout()
        Me.Pan_Ps.ResumeLayout(False)
        Me.Pan_Ps.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
