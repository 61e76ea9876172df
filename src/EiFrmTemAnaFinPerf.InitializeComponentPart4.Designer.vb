Partial Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benpertot_ene)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benrc_ene)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benbc_ene)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benpertot_tra)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benrc_tra)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benbc_tra)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benpertot_bc)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benrc_bc)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benbc_bc)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label73)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label74)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label75)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benpertot_ind)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label76)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label77)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benrc_ind)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label78)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lbl_benbc_ind)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label79)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label80)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label81)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lblinv_desc)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label66)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.Label72)
        Me.Pan_Inv_Ind_Details.Controls.Add(Me.lblinv_profile)
        Me.Pan_Inv_Ind_Details.Location = New System.Drawing.Point(1, 400)
        Me.Pan_Inv_Ind_Details.Name = "Pan_Inv_Ind_Details"
        Me.Pan_Inv_Ind_Details.Size = New System.Drawing.Size(982, 210)
        Me.Pan_Inv_Ind_Details.TabIndex = 147
        Me.Pan_Inv_Ind_Details.Visible = False
        '
        'lbl_benrc_tot
        '
        Me.lbl_benrc_tot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_benrc_tot.ForeColor = System.Drawing.Color.Black
        Me.lbl_benrc_tot.Location = New System.Drawing.Point(817, 118)
        Me.lbl_benrc_tot.Name = "lbl_benrc_tot"
        Me.lbl_benrc_tot.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benrc_tot.TabIndex = 243
        Me.lbl_benrc_tot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benrc_tot.UseMnemonic = False
        '
        'lbl_benbc_tot
        '
        Me.lbl_benbc_tot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_benbc_tot.ForeColor = System.Drawing.Color.Black
        Me.lbl_benbc_tot.Location = New System.Drawing.Point(736, 118)
        Me.lbl_benbc_tot.Name = "lbl_benbc_tot"
        Me.lbl_benbc_tot.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benbc_tot.TabIndex = 242
        Me.lbl_benbc_tot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benbc_tot.UseMnemonic = False
        '
        'lbl_benpertot_ws
        '
        Me.lbl_benpertot_ws.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benpertot_ws.ForeColor = System.Drawing.Color.Black
        Me.lbl_benpertot_ws.Location = New System.Drawing.Point(898, 99)
        Me.lbl_benpertot_ws.Name = "lbl_benpertot_ws"
        Me.lbl_benpertot_ws.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benpertot_ws.TabIndex = 240
        Me.lbl_benpertot_ws.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benpertot_ws.UseMnemonic = False
        '
        'lbl_benrc_ws
        '
        Me.lbl_benrc_ws.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benrc_ws.ForeColor = System.Drawing.Color.Black
        Me.lbl_benrc_ws.Location = New System.Drawing.Point(817, 99)
        Me.lbl_benrc_ws.Name = "lbl_benrc_ws"
        Me.lbl_benrc_ws.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benrc_ws.TabIndex = 239
        Me.lbl_benrc_ws.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benrc_ws.UseMnemonic = False
        '
        'lbl_benbc_ws
        '
        Me.lbl_benbc_ws.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benbc_ws.ForeColor = System.Drawing.Color.Black
        Me.lbl_benbc_ws.Location = New System.Drawing.Point(736, 99)
        Me.lbl_benbc_ws.Name = "lbl_benbc_ws"
        Me.lbl_benbc_ws.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benbc_ws.TabIndex = 238
        Me.lbl_benbc_ws.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benbc_ws.UseMnemonic = False
        '
        'lbl_benpertot_ene
        '
        Me.lbl_benpertot_ene.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benpertot_ene.ForeColor = System.Drawing.Color.Black
        Me.lbl_benpertot_ene.Location = New System.Drawing.Point(898, 80)
        Me.lbl_benpertot_ene.Name = "lbl_benpertot_ene"
        Me.lbl_benpertot_ene.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benpertot_ene.TabIndex = 236
        Me.lbl_benpertot_ene.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benpertot_ene.UseMnemonic = False
        '
        'lbl_benrc_ene
        '
        Me.lbl_benrc_ene.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benrc_ene.ForeColor = System.Drawing.Color.Black
        Me.lbl_benrc_ene.Location = New System.Drawing.Point(817, 80)
        Me.lbl_benrc_ene.Name = "lbl_benrc_ene"
        Me.lbl_benrc_ene.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benrc_ene.TabIndex = 235
        Me.lbl_benrc_ene.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benrc_ene.UseMnemonic = False
        '
        'lbl_benbc_ene
        '
        Me.lbl_benbc_ene.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benbc_ene.ForeColor = System.Drawing.Color.Black
        Me.lbl_benbc_ene.Location = New System.Drawing.Point(736, 80)
        Me.lbl_benbc_ene.Name = "lbl_benbc_ene"
        Me.lbl_benbc_ene.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benbc_ene.TabIndex = 234
        Me.lbl_benbc_ene.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benbc_ene.UseMnemonic = False
        '
        'lbl_benpertot_tra
        '
        Me.lbl_benpertot_tra.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benpertot_tra.ForeColor = System.Drawing.Color.Black
        Me.lbl_benpertot_tra.Location = New System.Drawing.Point(898, 61)
        Me.lbl_benpertot_tra.Name = "lbl_benpertot_tra"
        Me.lbl_benpertot_tra.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benpertot_tra.TabIndex = 232
        Me.lbl_benpertot_tra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benpertot_tra.UseMnemonic = False
        '
        'lbl_benrc_tra
        '
        Me.lbl_benrc_tra.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benrc_tra.ForeColor = System.Drawing.Color.Black
        Me.lbl_benrc_tra.Location = New System.Drawing.Point(817, 61)
        Me.lbl_benrc_tra.Name = "lbl_benrc_tra"
        Me.lbl_benrc_tra.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benrc_tra.TabIndex = 231
        Me.lbl_benrc_tra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benrc_tra.UseMnemonic = False
        '
        'lbl_benbc_tra
        '
        Me.lbl_benbc_tra.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benbc_tra.ForeColor = System.Drawing.Color.Black
        Me.lbl_benbc_tra.Location = New System.Drawing.Point(736, 61)
        Me.lbl_benbc_tra.Name = "lbl_benbc_tra"
        Me.lbl_benbc_tra.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benbc_tra.TabIndex = 230
        Me.lbl_benbc_tra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benbc_tra.UseMnemonic = False
        '
        'lbl_benpertot_bc
        '
        Me.lbl_benpertot_bc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benpertot_bc.ForeColor = System.Drawing.Color.Black
        Me.lbl_benpertot_bc.Location = New System.Drawing.Point(898, 42)
        Me.lbl_benpertot_bc.Name = "lbl_benpertot_bc"
        Me.lbl_benpertot_bc.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benpertot_bc.TabIndex = 228
        Me.lbl_benpertot_bc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benpertot_bc.UseMnemonic = False
        '
        'lbl_benrc_bc
        '
        Me.lbl_benrc_bc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benrc_bc.ForeColor = System.Drawing.Color.Black
        Me.lbl_benrc_bc.Location = New System.Drawing.Point(817, 42)
        Me.lbl_benrc_bc.Name = "lbl_benrc_bc"
        Me.lbl_benrc_bc.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benrc_bc.TabIndex = 227
        Me.lbl_benrc_bc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benrc_bc.UseMnemonic = False
        '
        'lbl_benbc_bc
        '
        Me.lbl_benbc_bc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benbc_bc.ForeColor = System.Drawing.Color.Black
        Me.lbl_benbc_bc.Location = New System.Drawing.Point(736, 42)
        Me.lbl_benbc_bc.Name = "lbl_benbc_bc"
        Me.lbl_benbc_bc.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benbc_bc.TabIndex = 226
        Me.lbl_benbc_bc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benbc_bc.UseMnemonic = False
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(566, 118)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(165, 15)
        Me.Label73.TabIndex = 241
        Me.Label73.Text = "Total:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(566, 99)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(165, 15)
        Me.Label74.TabIndex = 237
        Me.Label74.Text = "Water and Sewage:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(566, 80)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(165, 15)
        Me.Label75.TabIndex = 233
        Me.Label75.Text = "Energy:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_benpertot_ind
        '
        Me.lbl_benpertot_ind.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benpertot_ind.ForeColor = System.Drawing.Color.Black
        Me.lbl_benpertot_ind.Location = New System.Drawing.Point(898, 23)
        Me.lbl_benpertot_ind.Name = "lbl_benpertot_ind"
        Me.lbl_benpertot_ind.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benpertot_ind.TabIndex = 224
        Me.lbl_benpertot_ind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benpertot_ind.UseMnemonic = False
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(566, 61)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(165, 15)
        Me.Label76.TabIndex = 229
        Me.Label76.Text = "Transport:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(566, 42)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(165, 15)
        Me.Label77.TabIndex = 225
        Me.Label77.Text = "Building and Commercial:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_benrc_ind
        '
        Me.lbl_benrc_ind.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benrc_ind.ForeColor = System.Drawing.Color.Black
        Me.lbl_benrc_ind.Location = New System.Drawing.Point(817, 23)
        Me.lbl_benrc_ind.Name = "lbl_benrc_ind"
        Me.lbl_benrc_ind.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benrc_ind.TabIndex = 223
        Me.lbl_benrc_ind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benrc_ind.UseMnemonic = False
        '
        'Label78
        '
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(566, 23)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(165, 15)
        Me.Label78.TabIndex = 221
        Me.Label78.Text = "Industrial:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_benbc_ind
        '
        Me.lbl_benbc_ind.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_benbc_ind.ForeColor = System.Drawing.Color.Black
        Me.lbl_benbc_ind.Location = New System.Drawing.Point(736, 23)
        Me.lbl_benbc_ind.Name = "lbl_benbc_ind"
        Me.lbl_benbc_ind.Size = New System.Drawing.Size(80, 15)
        Me.lbl_benbc_ind.TabIndex = 222
        Me.lbl_benbc_ind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_benbc_ind.UseMnemonic = False
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(898, 5)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(80, 15)
        Me.Label79.TabIndex = 220
        Me.Label79.Text = "% of total"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(817, 5)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(80, 15)
        Me.Label80.TabIndex = 219
        Me.Label80.Text = "Risk cost"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(736, 5)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(80, 15)
        Me.Label81.TabIndex = 218
        Me.Label81.Text = "Build cost"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblinv_desc
        '
        Me.lblinv_desc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblinv_desc.ForeColor = System.Drawing.Color.Black
        Me.lblinv_desc.Location = New System.Drawing.Point(5, 23)
        Me.lblinv_desc.Name = "lblinv_desc"
        Me.lblinv_desc.Size = New System.Drawing.Size(545, 80)
        Me.lblinv_desc.TabIndex = 215
        Me.lblinv_desc.UseMnemonic = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label66.Location = New System.Drawing.Point(5, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(94, 13)
        Me.Label66.TabIndex = 214
        Me.Label66.Text = "DESCRIPTION"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Location = New System.Drawing.Point(5, 110)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(65, 13)
        Me.Label72.TabIndex = 216
        Me.Label72.Text = "PROFILE"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblinv_profile
        '
        Me.lblinv_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblinv_profile.ForeColor = System.Drawing.Color.Black
        Me.lblinv_profile.Location = New System.Drawing.Point(5, 128)
        Me.lblinv_profile.Name = "lblinv_profile"
        Me.lblinv_profile.Size = New System.Drawing.Size(545, 75)
        Me.lblinv_profile.TabIndex = 217
        Me.lblinv_profile.UseMnemonic = False
        '
        'LB_Inv
        '
        Me.LB_Inv.BackColor = System.Drawing.Color.White
        Me.LB_Inv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LB_Inv.ForeColor = System.Drawing.Color.Black
        Me.LB_Inv.FormattingEnabled = True
        Me.LB_Inv.Items.AddRange(New Object() {"Summary", "By investment for all periods", "By investment benefits for each job"})
        Me.LB_Inv.Location = New System.Drawing.Point(1, 0)
        Me.LB_Inv.Name = "LB_Inv"
        Me.LB_Inv.Size = New System.Drawing.Size(335, 39)
        Me.LB_Inv.TabIndex = 70
        '
        'Pan_Inv_Ind_Per
        '
        Me.Pan_Inv_Ind_Per.Controls.Add(Me.DGV_Inv_Ind_Per)
        Me.Pan_Inv_Ind_Per.Controls.Add(Me.Label67)
        Me.Pan_Inv_Ind_Per.Controls.Add(Me.Label68)
        Me.Pan_Inv_Ind_Per.Controls.Add(Me.Label69)
        Me.Pan_Inv_Ind_Per.Controls.Add(Me.Label70)
        Me.Pan_Inv_Ind_Per.Controls.Add(Me.Label71)
        Me.Pan_Inv_Ind_Per.Location = New System.Drawing.Point(1, 48)
        Me.Pan_Inv_Ind_Per.Name = "Pan_Inv_Ind_Per"
        Me.Pan_Inv_Ind_Per.Size = New System.Drawing.Size(982, 346)
        Me.Pan_Inv_Ind_Per.TabIndex = 140
        Me.Pan_Inv_Ind_Per.Visible = False
        '
        'DGV_Inv_Ind_Per
        '
        Me.DGV_Inv_Ind_Per.AllowUserToAddRows = False
        Me.DGV_Inv_Ind_Per.AllowUserToDeleteRows = False
        Me.DGV_Inv_Ind_Per.AllowUserToResizeColumns = False
        Me.DGV_Inv_Ind_Per.AllowUserToResizeRows = False
        Me.DGV_Inv_Ind_Per.AutoGenerateColumns = False
        Me.DGV_Inv_Ind_Per.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Inv_Ind_Per.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Inv_Ind_Per.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Inv_Ind_Per.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Inv_Ind_Per.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.inv_name_disp, Me.ad_per_disp, Me.ad_initialvalue, Me.ad_incinvest, Me.ad_redinvest, Me.ad_reqvalue, Me.ad_goesbust, Me.ad_bustvalue, Me.ad_return, Me.ad_retvalue, Me.ad_finalvalue, Me.ad_redinbuildcost, Me.ad_redinriskcost, Me.ad_redinjobdelay, Me.inv_num_ind_per})
        Me.DGV_Inv_Ind_Per.DataSource = Me.BindingSource_Inv_Ind_Per
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Inv_Ind_Per.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Inv_Ind_Per.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Inv_Ind_Per.Location = New System.Drawing.Point(1, 16)
        Me.DGV_Inv_Ind_Per.MultiSelect = False
        Me.DGV_Inv_Ind_Per.Name = "DGV_Inv_Ind_Per"
        Me.DGV_Inv_Ind_Per.ReadOnly = True
        Me.DGV_Inv_Ind_Per.RowHeadersVisible = False
        Me.DGV_Inv_Ind_Per.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Inv_Ind_Per.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Inv_Ind_Per.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Inv_Ind_Per.Size = New System.Drawing.Size(977, 330)
        Me.DGV_Inv_Ind_Per.TabIndex = 74
        '
        'inv_name_disp
        '
        Me.inv_name_disp.DataPropertyName = "inv_name_disp"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.inv_name_disp.DefaultCellStyle = DataGridViewCellStyle3
        Me.inv_name_disp.HeaderText = "Name"
        Me.inv_name_disp.Name = "inv_name_disp"
        Me.inv_name_disp.ReadOnly = True
        Me.inv_name_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_name_disp.Width = 165
        '
        'ad_per_disp
        '
        Me.ad_per_disp.DataPropertyName = "ad_per_disp"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_per_disp.DefaultCellStyle = DataGridViewCellStyle4
        Me.ad_per_disp.HeaderText = "Per"
        Me.ad_per_disp.Name = "ad_per_disp"
        Me.ad_per_disp.ReadOnly = True
        Me.ad_per_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_per_disp.Width = 30
        '
        'ad_initialvalue
        '
        Me.ad_initialvalue.DataPropertyName = "ad_initialvalue"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_initialvalue.DefaultCellStyle = DataGridViewCellStyle5
        Me.ad_initialvalue.HeaderText = "Initial value"
        Me.ad_initialvalue.Name = "ad_initialvalue"
        Me.ad_initialvalue.ReadOnly = True
        Me.ad_initialvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_initialvalue.Width = 70
        '
        'ad_incinvest
        '
        Me.ad_incinvest.DataPropertyName = "ad_incinvest"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_incinvest.DefaultCellStyle = DataGridViewCellStyle6
        Me.ad_incinvest.HeaderText = "Increase by"
        Me.ad_incinvest.Name = "ad_incinvest"
        Me.ad_incinvest.ReadOnly = True
        Me.ad_incinvest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_incinvest.Width = 60
        '
        'ad_redinvest
        '
        Me.ad_redinvest.DataPropertyName = "ad_redinvest"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_redinvest.DefaultCellStyle = DataGridViewCellStyle7
        Me.ad_redinvest.HeaderText = "Reduce by"
        Me.ad_redinvest.Name = "ad_redinvest"
        Me.ad_redinvest.ReadOnly = True
        Me.ad_redinvest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_redinvest.Width = 60
        '
        'ad_reqvalue
        '
        Me.ad_reqvalue.DataPropertyName = "ad_reqvalue"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_reqvalue.DefaultCellStyle = DataGridViewCellStyle8
        Me.ad_reqvalue.HeaderText = "Required value"
        Me.ad_reqvalue.Name = "ad_reqvalue"
        Me.ad_reqvalue.ReadOnly = True
        Me.ad_reqvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_reqvalue.Width = 70
        '
        'ad_goesbust
        '
        Me.ad_goesbust.DataPropertyName = "ad_goesbust"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_goesbust.DefaultCellStyle = DataGridViewCellStyle9
        Me.ad_goesbust.HeaderText = "Cease trading"
        Me.ad_goesbust.Name = "ad_goesbust"
        Me.ad_goesbust.ReadOnly = True
        Me.ad_goesbust.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_goesbust.Width = 50
        '
        'ad_bustvalue
        '
        Me.ad_bustvalue.DataPropertyName = "ad_bustvalue"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_bustvalue.DefaultCellStyle = DataGridViewCellStyle10
        Me.ad_bustvalue.HeaderText = "Money recovered"
        Me.ad_bustvalue.Name = "ad_bustvalue"
        Me.ad_bustvalue.ReadOnly = True
        Me.ad_bustvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_bustvalue.Width = 70
        '
        'ad_return
        '
        Me.ad_return.DataPropertyName = "ad_return"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_return.DefaultCellStyle = DataGridViewCellStyle11
        Me.ad_return.HeaderText = "% return"
        Me.ad_return.Name = "ad_return"
        Me.ad_return.ReadOnly = True
        Me.ad_return.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_return.Width = 50
        '
        'ad_retvalue
        '
        Me.ad_retvalue.DataPropertyName = "ad_retvalue"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_retvalue.DefaultCellStyle = DataGridViewCellStyle12
        Me.ad_retvalue.HeaderText = "Return value"
        Me.ad_retvalue.Name = "ad_retvalue"
        Me.ad_retvalue.ReadOnly = True
        Me.ad_retvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_retvalue.Width = 60
        '
        'ad_finalvalue
        '
        Me.ad_finalvalue.DataPropertyName = "ad_finalvalue"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_finalvalue.DefaultCellStyle = DataGridViewCellStyle13
        Me.ad_finalvalue.HeaderText = "Final value"
        Me.ad_finalvalue.Name = "ad_finalvalue"
        Me.ad_finalvalue.ReadOnly = True
        Me.ad_finalvalue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_finalvalue.Width = 70
        '
        'ad_redinbuildcost
        '
        Me.ad_redinbuildcost.DataPropertyName = "ad_redinbuildcost"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_redinbuildcost.DefaultCellStyle = DataGridViewCellStyle14
        Me.ad_redinbuildcost.HeaderText = "Build cost reduction"
        Me.ad_redinbuildcost.Name = "ad_redinbuildcost"
        Me.ad_redinbuildcost.ReadOnly = True
        Me.ad_redinbuildcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_redinbuildcost.Width = 65
        '
        'ad_redinriskcost
        '
        Me.ad_redinriskcost.DataPropertyName = "ad_redinriskcost"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_redinriskcost.DefaultCellStyle = DataGridViewCellStyle15
        Me.ad_redinriskcost.HeaderText = "Risk cost reduction"
        Me.ad_redinriskcost.Name = "ad_redinriskcost"
        Me.ad_redinriskcost.ReadOnly = True
        Me.ad_redinriskcost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_redinriskcost.Width = 65
        '
        'ad_redinjobdelay
        '
        Me.ad_redinjobdelay.DataPropertyName = "ad_redinjobdelay"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_redinjobdelay.DefaultCellStyle = DataGridViewCellStyle16
        Me.ad_redinjobdelay.HeaderText = "Delay reduction (periods)"
        Me.ad_redinjobdelay.Name = "ad_redinjobdelay"
        Me.ad_redinjobdelay.ReadOnly = True
        Me.ad_redinjobdelay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_redinjobdelay.Width = 65
        '
        'inv_num_ind_per
        '
        Me.inv_num_ind_per.DataPropertyName = "inv_num"
        Me.inv_num_ind_per.HeaderText = "Investment number"
        Me.inv_num_ind_per.Name = "inv_num_ind_per"
        Me.inv_num_ind_per.ReadOnly = True
        Me.inv_num_ind_per.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_num_ind_per.Visible = False
        Me.inv_num_ind_per.Width = 40
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(1, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(165, 15)
        Me.Label67.TabIndex = 128
        Me.Label67.Text = "Investment"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(167, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(289, 15)
        Me.Label68.TabIndex = 129
        Me.Label68.Text = "Investment value"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(457, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(119, 15)
        Me.Label69.TabIndex = 130
        Me.Label69.Text = "Cease trading"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(577, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(179, 15)
        Me.Label70.TabIndex = 131
        Me.Label70.Text = "Return"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(757, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(194, 15)
        Me.Label71.TabIndex = 132
        Me.Label71.Text = "Benefits for jobs"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Inv_Ind_Job
        '
        Me.Pan_Inv_Ind_Job.Controls.Add(Me.Label82)
        Me.Pan_Inv_Ind_Job.Controls.Add(Me.Label83)
        Me.Pan_Inv_Ind_Job.Controls.Add(Me.Label84)
        Me.Pan_Inv_Ind_Job.Controls.Add(Me.Label85)
        Me.Pan_Inv_Ind_Job.Controls.Add(Me.DGV_Inv_Ind_Job)
        Me.Pan_Inv_Ind_Job.Controls.Add(Me.Label86)
        Me.Pan_Inv_Ind_Job.Location = New System.Drawing.Point(1, 48)
        Me.Pan_Inv_Ind_Job.Name = "Pan_Inv_Ind_Job"
        Me.Pan_Inv_Ind_Job.Size = New System.Drawing.Size(982, 346)
        Me.Pan_Inv_Ind_Job.TabIndex = 141
        Me.Pan_Inv_Ind_Job.Visible = False
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(1, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(165, 15)
        Me.Label82.TabIndex = 133
        Me.Label82.Text = "Investment"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(167, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(374, 15)
        Me.Label83.TabIndex = 134
        Me.Label83.Text = "Job details"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(542, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(134, 15)
        Me.Label84.TabIndex = 135
        Me.Label84.Text = "Build cost"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(677, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(134, 15)
        Me.Label85.TabIndex = 136
        Me.Label85.Text = "Risk cost"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_Inv_Ind_Job
        '
        Me.DGV_Inv_Ind_Job.AllowUserToAddRows = False
        Me.DGV_Inv_Ind_Job.AllowUserToDeleteRows = False
        Me.DGV_Inv_Ind_Job.AllowUserToResizeColumns = False
        Me.DGV_Inv_Ind_Job.AllowUserToResizeRows = False
        Me.DGV_Inv_Ind_Job.AutoGenerateColumns = False
        Me.DGV_Inv_Ind_Job.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Inv_Ind_Job.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Inv_Ind_Job.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV_Inv_Ind_Job.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Inv_Ind_Job.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.inv_name_disp_ind_job, Me.joo_jobnum_disp, Me.ad_jobstatus, Me.ad_countryid, Me.joo_sectdesc, Me.ad_per_disp_ind_job, Me.ad_redinbuildcost_ind_job, Me.ad_perredinbuildcost_ind_job, Me.ad_redinriskcost_ind_job, Me.ad_perredinriskcost_ind_job, Me.ad_redinjobdelay_ind_job, Me.ad_perredinjobdelay_ind_job, Me.inv_num_ind_job})
        Me.DGV_Inv_Ind_Job.DataSource = Me.BindingSource_Inv_Ind_Job
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Inv_Ind_Job.DefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_Inv_Ind_Job.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DGV_Inv_Ind_Job.Location = New System.Drawing.Point(1, 16)
        Me.DGV_Inv_Ind_Job.MultiSelect = False
        Me.DGV_Inv_Ind_Job.Name = "DGV_Inv_Ind_Job"
        Me.DGV_Inv_Ind_Job.ReadOnly = True
        Me.DGV_Inv_Ind_Job.RowHeadersVisible = False
        Me.DGV_Inv_Ind_Job.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Inv_Ind_Job.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Inv_Ind_Job.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Inv_Ind_Job.Size = New System.Drawing.Size(977, 330)
        Me.DGV_Inv_Ind_Job.TabIndex = 76
        '
        'inv_name_disp_ind_job
        '
        Me.inv_name_disp_ind_job.DataPropertyName = "inv_name_disp"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.inv_name_disp_ind_job.DefaultCellStyle = DataGridViewCellStyle19
        Me.inv_name_disp_ind_job.HeaderText = "Name"
        Me.inv_name_disp_ind_job.Name = "inv_name_disp_ind_job"
        Me.inv_name_disp_ind_job.ReadOnly = True
        Me.inv_name_disp_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_name_disp_ind_job.Width = 165
        '
        'joo_jobnum_disp
        '
        Me.joo_jobnum_disp.DataPropertyName = "joo_jobnum_disp"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.joo_jobnum_disp.DefaultCellStyle = DataGridViewCellStyle20
        Me.joo_jobnum_disp.HeaderText = "Job"
        Me.joo_jobnum_disp.Name = "joo_jobnum_disp"
        Me.joo_jobnum_disp.ReadOnly = True
        Me.joo_jobnum_disp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_jobnum_disp.Width = 45
        '
        'ad_jobstatus
        '
        Me.ad_jobstatus.DataPropertyName = "ad_jobstatus"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ad_jobstatus.DefaultCellStyle = DataGridViewCellStyle21
        Me.ad_jobstatus.HeaderText = "Status"
        Me.ad_jobstatus.Name = "ad_jobstatus"
        Me.ad_jobstatus.ReadOnly = True
        Me.ad_jobstatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_jobstatus.Width = 95
        '
        'ad_countryid
        '
        Me.ad_countryid.DataPropertyName = "ad_countryid"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_countryid.DefaultCellStyle = DataGridViewCellStyle22
        Me.ad_countryid.HeaderText = "Country"
        Me.ad_countryid.Name = "ad_countryid"
        Me.ad_countryid.ReadOnly = True
        Me.ad_countryid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_countryid.Width = 55
        '
        'joo_sectdesc
        '
        Me.joo_sectdesc.DataPropertyName = "joo_sectdesc"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.joo_sectdesc.DefaultCellStyle = DataGridViewCellStyle23
        Me.joo_sectdesc.HeaderText = "Sector"
        Me.joo_sectdesc.Name = "joo_sectdesc"
        Me.joo_sectdesc.ReadOnly = True
        Me.joo_sectdesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.joo_sectdesc.Width = 150
        '
        'ad_per_disp_ind_job
        '
        Me.ad_per_disp_ind_job.DataPropertyName = "ad_per_disp"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ad_per_disp_ind_job.DefaultCellStyle = DataGridViewCellStyle24
        Me.ad_per_disp_ind_job.HeaderText = "Per"
        Me.ad_per_disp_ind_job.Name = "ad_per_disp_ind_job"
        Me.ad_per_disp_ind_job.ReadOnly = True
        Me.ad_per_disp_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_per_disp_ind_job.Width = 30
        '
        'ad_redinbuildcost_ind_job
        '
        Me.ad_redinbuildcost_ind_job.DataPropertyName = "ad_redinbuildcost"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_redinbuildcost_ind_job.DefaultCellStyle = DataGridViewCellStyle25
        Me.ad_redinbuildcost_ind_job.HeaderText = "Reduction"
        Me.ad_redinbuildcost_ind_job.Name = "ad_redinbuildcost_ind_job"
        Me.ad_redinbuildcost_ind_job.ReadOnly = True
        Me.ad_redinbuildcost_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_redinbuildcost_ind_job.Width = 70
        '
        'ad_perredinbuildcost_ind_job
        '
        Me.ad_perredinbuildcost_ind_job.DataPropertyName = "ad_perredinbuildcost"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perredinbuildcost_ind_job.DefaultCellStyle = DataGridViewCellStyle26
        Me.ad_perredinbuildcost_ind_job.HeaderText = "% reduction"
        Me.ad_perredinbuildcost_ind_job.Name = "ad_perredinbuildcost_ind_job"
        Me.ad_perredinbuildcost_ind_job.ReadOnly = True
        Me.ad_perredinbuildcost_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perredinbuildcost_ind_job.Width = 65
        '
        'ad_redinriskcost_ind_job
        '
        Me.ad_redinriskcost_ind_job.DataPropertyName = "ad_redinriskcost"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_redinriskcost_ind_job.DefaultCellStyle = DataGridViewCellStyle27
        Me.ad_redinriskcost_ind_job.HeaderText = "Reduction"
        Me.ad_redinriskcost_ind_job.Name = "ad_redinriskcost_ind_job"
        Me.ad_redinriskcost_ind_job.ReadOnly = True
        Me.ad_redinriskcost_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_redinriskcost_ind_job.Width = 70
        '
        'ad_perredinriskcost_ind_job
        '
        Me.ad_perredinriskcost_ind_job.DataPropertyName = "ad_perredinriskcost"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perredinriskcost_ind_job.DefaultCellStyle = DataGridViewCellStyle28
        Me.ad_perredinriskcost_ind_job.HeaderText = "% reduction"
        Me.ad_perredinriskcost_ind_job.Name = "ad_perredinriskcost_ind_job"
        Me.ad_perredinriskcost_ind_job.ReadOnly = True
        Me.ad_perredinriskcost_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perredinriskcost_ind_job.Width = 65
        '
        'ad_redinjobdelay_ind_job
        '
        Me.ad_redinjobdelay_ind_job.DataPropertyName = "ad_redinjobdelay"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_redinjobdelay_ind_job.DefaultCellStyle = DataGridViewCellStyle29
        Me.ad_redinjobdelay_ind_job.HeaderText = "Reduction (periods)"
        Me.ad_redinjobdelay_ind_job.Name = "ad_redinjobdelay_ind_job"
        Me.ad_redinjobdelay_ind_job.ReadOnly = True
        Me.ad_redinjobdelay_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_redinjobdelay_ind_job.Width = 70
        '
        'ad_perredinjobdelay_ind_job
        '
        Me.ad_perredinjobdelay_ind_job.DataPropertyName = "ad_perredinjobdelay"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ad_perredinjobdelay_ind_job.DefaultCellStyle = DataGridViewCellStyle30
        Me.ad_perredinjobdelay_ind_job.HeaderText = "% reduction"
        Me.ad_perredinjobdelay_ind_job.Name = "ad_perredinjobdelay_ind_job"
        Me.ad_perredinjobdelay_ind_job.ReadOnly = True
        Me.ad_perredinjobdelay_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_perredinjobdelay_ind_job.Width = 65
        '
        'inv_num_ind_job
        '
        Me.inv_num_ind_job.DataPropertyName = "inv_num"
        Me.inv_num_ind_job.HeaderText = "Investment number"
        Me.inv_num_ind_job.Name = "inv_num_ind_job"
        Me.inv_num_ind_job.ReadOnly = True
        Me.inv_num_ind_job.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.inv_num_ind_job.Visible = False
        Me.inv_num_ind_job.Width = 40
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(812, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(134, 15)
        Me.Label86.TabIndex = 137
        Me.Label86.Text = "Job delay"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pan_Inv_Sum
        '
        Me.Pan_Inv_Sum.Controls.Add(Me.Pan_Inv_Sum_Details)
        Me.Pan_Inv_Sum.Controls.Add(Me.Label57)
        Me.Pan_Inv_Sum.Controls.Add(Me.Label56)
        Me.Pan_Inv_Sum.Controls.Add(Me.Label55)
        Me.Pan_Inv_Sum.Controls.Add(Me.Label54)
        Me.Pan_Inv_Sum.Controls.Add(Me.DGV_Inv_Sum)
        Me.Pan_Inv_Sum.Location = New System.Drawing.Point(1, 48)
        Me.Pan_Inv_Sum.Name = "Pan_Inv_Sum"
        Me.Pan_Inv_Sum.Size = New System.Drawing.Size(982, 555)
        Me.Pan_Inv_Sum.TabIndex = 138
        Me.Pan_Inv_Sum.Visible = False
        '
        'Pan_Inv_Sum_Details
        '
        Me.Pan_Inv_Sum_Details.Controls.Add(Me.Label65)
        Me.Pan_Inv_Sum_Details.Controls.Add(Me.Label64)
        Me.Pan_Inv_Sum_Details.Controls.Add(Me.Label63)
        Me.Pan_Inv_Sum_Details.Controls.Add(Me.Label62)
        Me.Pan_Inv_Sum_Details.Controls.Add(Me.Dgv_Inv_Sum_Det)
        Me.Pan_Inv_Sum_Details.Controls.Add(Me.Label61)
        Me.Pan_Inv_Sum_Details.Location = New System.Drawing.Point(0, 355)
        Me.Pan_Inv_Sum_Details.Name = "Pan_Inv_Sum_Details"
        Me.Pan_Inv_Sum_Details.Size = New System.Drawing.Size(982, 197)
        Me.Pan_Inv_Sum_Details.TabIndex = 139
        Me.Pan_Inv_Sum_Details.Visible = False
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(777, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(194, 15)
        Me.Label65.TabIndex = 129
        Me.Label65.Text = "Benefits for jobs"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(607, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(169, 15)
        Me.Label64.TabIndex = 128
        Me.Label64.Text = "Return"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(487, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(119, 15)
        Me.Label63.TabIndex = 127
        Me.Label63.Text = "Cease trading"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(197, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(289, 15)
        Me.Label62.TabIndex = 126
        Me.Label62.Text = "Investment value"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dgv_Inv_Sum_Det
        '
        Me.Dgv_Inv_Sum_Det.AllowUserToAddRows = False
        Me.Dgv_Inv_Sum_Det.AllowUserToDeleteRows = False
        Me.Dgv_Inv_Sum_Det.AllowUserToResizeColumns = False
        Me.Dgv_Inv_Sum_Det.AllowUserToResizeRows = False
        Me.Dgv_Inv_Sum_Det.AutoGenerateColumns = False
        Me.Dgv_Inv_Sum_Det.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Inv_Sum_Det.BorderStyle = System.Windows.Forms.BorderStyle.None

    End Sub

End Class
