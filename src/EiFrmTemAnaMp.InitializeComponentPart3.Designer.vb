Partial Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle269 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ad_ohreqstaffalloc.ReadOnly = True
        Me.ad_ohreqstaffalloc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_ohnetstaffingaffect.DataPropertyName = "ad_ohnetstaffingaffect"
        DataGridViewCellStyle269.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle269.Format = "###,##0"
        Me.ad_ohnetstaffingaffect.DefaultCellStyle = DataGridViewCellStyle269
        Me.ad_ohnetstaffingaffect.HeaderText = "Net affect"
        Me.ad_ohnetstaffingaffect.Name = "ad_ohnetstaffingaffect"
        Me.ad_ohnetstaffingaffect.ReadOnly = True
        Me.ad_ohnetstaffingaffect.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ad_ohnetstaffingaffect.Width = 70
        Me.Bindingsource_Ovh1.AllowNew = False
        Me.Bindingsource_Ovh1.Sort = ""
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.Location = New System.Drawing.Point(478, 14)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(209, 26)
        Me.Label50.TabIndex = 353
        Me.Label50.Text = "HEAD OFFICE, QHSE AND MEASUREMENT DEPARTMENTS"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(622, 216)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(112, 13)
        Me.Label52.TabIndex = 352
        Me.Label52.Text = "% total overheads"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_ipmpcosttotovh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_ipmpcosttotovh.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_ipmpcosttotovh.Location = New System.Drawing.Point(576, 216)
        Me.lbleyo_ipmpcosttotovh.Name = "lbleyo_ipmpcosttotovh"
        Me.lbleyo_ipmpcosttotovh.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_ipmpcosttotovh.TabIndex = 351
        Me.lbleyo_ipmpcosttotovh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_ipmpcosttotovh.UseMnemonic = False
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(409, 216)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(161, 13)
        Me.Label53.TabIndex = 350
        Me.Label53.Text = "Idle project manager pool:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(622, 197)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(112, 13)
        Me.Label76.TabIndex = 349
        Me.Label76.Text = "% total overheads"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_ilpcosttotovh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_ilpcosttotovh.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_ilpcosttotovh.Location = New System.Drawing.Point(576, 197)
        Me.lbleyo_ilpcosttotovh.Name = "lbleyo_ilpcosttotovh"
        Me.lbleyo_ilpcosttotovh.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_ilpcosttotovh.TabIndex = 348
        Me.lbleyo_ilpcosttotovh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_ilpcosttotovh.UseMnemonic = False
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(468, 197)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(102, 13)
        Me.Label79.TabIndex = 347
        Me.Label79.Text = "Idle labour pool:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label80.Location = New System.Drawing.Point(466, 157)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(209, 18)
        Me.Label80.TabIndex = 346
        Me.Label80.Text = "NON DEPARTMENTAL COSTS"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(908, 597)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(72, 17)
        Me.ListBox1.TabIndex = 6
        Me.ListBox1.Visible = False
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox2.ForeColor = System.Drawing.Color.Black
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(865, 597)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(40, 17)
        Me.ListBox2.TabIndex = 4
        Me.ListBox2.Visible = False
        Me.Pan_Fi_Job.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pan_Fi_Job.Controls.Add(Me.Label111)
        Me.Pan_Fi_Job.Controls.Add(Me.Label186)
        Me.Pan_Fi_Job.Controls.Add(Me.Label185)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_invredinjobcstrsk)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_invredinjobcstbld)
        Me.Pan_Fi_Job.Controls.Add(Me.Label108)
        Me.Pan_Fi_Job.Controls.Add(Me.Label101)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_chgjobcstwe)
        Me.Pan_Fi_Job.Controls.Add(Me.Label105)
        Me.Pan_Fi_Job.Controls.Add(Me.Label99)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskhitstotal)
        Me.Pan_Fi_Job.Controls.Add(Me.Label169)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskhitsperlow)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskhitslow)
        Me.Pan_Fi_Job.Controls.Add(Me.Label166)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskhitspermedium)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskhitsmedium)
        Me.Pan_Fi_Job.Controls.Add(Me.Label165)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskhitsperhigh)
        Me.Pan_Fi_Job.Controls.Add(Me.Label159)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskhitshigh)
        Me.Pan_Fi_Job.Controls.Add(Me.Label164)
        Me.Pan_Fi_Job.Controls.Add(Me.Label153)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_adjriskcost)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_adjriskcostofcont)
        Me.Pan_Fi_Job.Controls.Add(Me.Label162)
        Me.Pan_Fi_Job.Controls.Add(Me.Label156)
        Me.Pan_Fi_Job.Controls.Add(Me.Label161)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskredduetomitigation)
        Me.Pan_Fi_Job.Controls.Add(Me.Label163)
        Me.Pan_Fi_Job.Controls.Add(Me.Label158)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskcostfactorqhse)
        Me.Pan_Fi_Job.Controls.Add(Me.Label160)
        Me.Pan_Fi_Job.Controls.Add(Me.Label155)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskcostfactorpm)
        Me.Pan_Fi_Job.Controls.Add(Me.Label157)
        Me.Pan_Fi_Job.Controls.Add(Me.Label147)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskcostfactorbim)
        Me.Pan_Fi_Job.Controls.Add(Me.Label154)
        Me.Pan_Fi_Job.Controls.Add(Me.Label143)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskcostfactorinv)
        Me.Pan_Fi_Job.Controls.Add(Me.Label151)
        Me.Pan_Fi_Job.Controls.Add(Me.Label152)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskcost)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskcostofcont)
        Me.Pan_Fi_Job.Controls.Add(Me.Label149)
        Me.Pan_Fi_Job.Controls.Add(Me.Label150)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskmeacont)
        Me.Pan_Fi_Job.Controls.Add(Me.label201)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_riskcontinbid)
        Me.Pan_Fi_Job.Controls.Add(Me.Label148)
        Me.Pan_Fi_Job.Controls.Add(Me.Label139)
        Me.Pan_Fi_Job.Controls.Add(Me.label200)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_conredinbldcst)
        Me.Pan_Fi_Job.Controls.Add(Me.Label145)
        Me.Pan_Fi_Job.Controls.Add(Me.Label146)
        Me.Pan_Fi_Job.Controls.Add(Me.Label135)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_incjobcostinefflab)
        Me.Pan_Fi_Job.Controls.Add(Me.Label141)
        Me.Pan_Fi_Job.Controls.Add(Me.Label142)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_inefflab)
        Me.Pan_Fi_Job.Controls.Add(Me.Label144)
        Me.Pan_Fi_Job.Controls.Add(Me.Label132)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_incjobcostsubprem)
        Me.Pan_Fi_Job.Controls.Add(Me.Label137)
        Me.Pan_Fi_Job.Controls.Add(Me.Label138)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_labusedwassub)
        Me.Pan_Fi_Job.Controls.Add(Me.Label140)
        Me.Pan_Fi_Job.Controls.Add(Me.Label134)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_incjobcostownlabpayoff)
        Me.Pan_Fi_Job.Controls.Add(Me.Label136)
        Me.Pan_Fi_Job.Controls.Add(Me.Label123)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_incjobcostnewrecruit)
        Me.Pan_Fi_Job.Controls.Add(Me.Label133)
        Me.Pan_Fi_Job.Controls.Add(Me.Label131)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_labusedwasown)
        Me.Pan_Fi_Job.Controls.Add(Me.Label128)
        Me.Pan_Fi_Job.Controls.Add(Me.Label130)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_avgcompratio)
        Me.Pan_Fi_Job.Controls.Add(Me.Label126)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_njf)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_njflate)
        Me.Pan_Fi_Job.Controls.Add(Me.Label129)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_njfontime)
        Me.Pan_Fi_Job.Controls.Add(Me.Label127)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_njfearly)
        Me.Pan_Fi_Job.Controls.Add(Me.Label124)
        Me.Pan_Fi_Job.Controls.Add(Me.Label125)
        Me.Pan_Fi_Job.Controls.Add(Me.Label116)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_pmnetbonusgain)
        Me.Pan_Fi_Job.Controls.Add(Me.Label120)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_numpmresduetohh)
        Me.Pan_Fi_Job.Controls.Add(Me.Label118)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_numpmresduetodisaff)
        Me.Pan_Fi_Job.Controls.Add(Me.Label122)
        Me.Pan_Fi_Job.Controls.Add(Me.Label89)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_avgpmadjweighting)
        Me.Pan_Fi_Job.Controls.Add(Me.Label121)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_avgpmtakingoveradj)
        Me.Pan_Fi_Job.Controls.Add(Me.Label119)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_avgpmdsthodj)
        Me.Pan_Fi_Job.Controls.Add(Me.Label117)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_avgpmbonadj)
        Me.Pan_Fi_Job.Controls.Add(Me.Label115)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_avgpmperwcadj)
        Me.Pan_Fi_Job.Controls.Add(Me.Label90)
        Me.Pan_Fi_Job.Controls.Add(Me.Label94)
        Me.Pan_Fi_Job.Controls.Add(Me.lbleyo_avgpmbasicweighting)
        Me.Pan_Fi_Job.Controls.Add(Me.Label95)
        Me.Pan_Fi_Job.Controls.Add(Me.Label97)
        Me.Pan_Fi_Job.Controls.Add(Me.ListBox7)
        Me.Pan_Fi_Job.Controls.Add(Me.ListBox8)
        Me.Pan_Fi_Job.Location = New System.Drawing.Point(5, 61)
        Me.Pan_Fi_Job.Name = "Pan_Fi_Job"
        Me.Pan_Fi_Job.Size = New System.Drawing.Size(960, 539)
        Me.Pan_Fi_Job.TabIndex = 406
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(211, 29)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(19, 13)
        Me.Label111.TabIndex = 483
        Me.Label111.Text = "%"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label186.AutoSize = True
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(211, 106)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(144, 13)
        Me.Label186.TabIndex = 482
        Me.Label186.Text = "% (risk cost reductions)"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label185.AutoSize = True
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.Location = New System.Drawing.Point(211, 87)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(150, 13)
        Me.Label185.TabIndex = 481
        Me.Label185.Text = "% (build cost reductions)"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_invredinjobcstrsk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_invredinjobcstrsk.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_invredinjobcstrsk.Location = New System.Drawing.Point(165, 106)
        Me.lbleyo_invredinjobcstrsk.Name = "lbleyo_invredinjobcstrsk"
        Me.lbleyo_invredinjobcstrsk.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_invredinjobcstrsk.TabIndex = 480
        Me.lbleyo_invredinjobcstrsk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_invredinjobcstrsk.UseMnemonic = False
        Me.lbleyo_invredinjobcstbld.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_invredinjobcstbld.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_invredinjobcstbld.Location = New System.Drawing.Point(165, 87)
        Me.lbleyo_invredinjobcstbld.Name = "lbleyo_invredinjobcstbld"
        Me.lbleyo_invredinjobcstbld.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_invredinjobcstbld.TabIndex = 479
        Me.lbleyo_invredinjobcstbld.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_invredinjobcstbld.UseMnemonic = False
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(30, 88)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(132, 13)
        Me.Label108.TabIndex = 478
        Me.Label108.Text = "Job costs reduced by:"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label101.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.Location = New System.Drawing.Point(34, 66)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(173, 18)
        Me.Label101.TabIndex = 477
        Me.Label101.Text = "TARGETED INVESTMENTS"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbleyo_chgjobcstwe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_chgjobcstwe.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_chgjobcstwe.Location = New System.Drawing.Point(165, 29)
        Me.lbleyo_chgjobcstwe.Name = "lbleyo_chgjobcstwe"
        Me.lbleyo_chgjobcstwe.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_chgjobcstwe.TabIndex = 476
        Me.lbleyo_chgjobcstwe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_chgjobcstwe.UseMnemonic = False
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(37, 30)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(125, 13)
        Me.Label105.TabIndex = 475
        Me.Label105.Text = "Change in job costs:"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label99.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.Location = New System.Drawing.Point(53, 9)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(138, 18)
        Me.Label99.TabIndex = 474
        Me.Label99.Text = "WORLD EVENTS"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbleyo_riskhitstotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_riskhitstotal.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskhitstotal.Location = New System.Drawing.Point(836, 355)
        Me.lbleyo_riskhitstotal.Name = "lbleyo_riskhitstotal"
        Me.lbleyo_riskhitstotal.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskhitstotal.TabIndex = 473
        Me.lbleyo_riskhitstotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(797, 336)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(29, 13)
        Me.Label169.TabIndex = 472
        Me.Label169.Text = "Low"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskhitsperlow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskhitsperlow.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskhitsperlow.Location = New System.Drawing.Point(887, 336)
        Me.lbleyo_riskhitsperlow.Name = "lbleyo_riskhitsperlow"
        Me.lbleyo_riskhitsperlow.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskhitsperlow.TabIndex = 471
        Me.lbleyo_riskhitsperlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskhitslow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskhitslow.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskhitslow.Location = New System.Drawing.Point(836, 336)
        Me.lbleyo_riskhitslow.Name = "lbleyo_riskhitslow"
        Me.lbleyo_riskhitslow.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskhitslow.TabIndex = 470
        Me.lbleyo_riskhitslow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(775, 317)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(51, 13)
        Me.Label166.TabIndex = 469
        Me.Label166.Text = "Medium"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskhitspermedium.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskhitspermedium.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskhitspermedium.Location = New System.Drawing.Point(887, 317)
        Me.lbleyo_riskhitspermedium.Name = "lbleyo_riskhitspermedium"
        Me.lbleyo_riskhitspermedium.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskhitspermedium.TabIndex = 468
        Me.lbleyo_riskhitspermedium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskhitsmedium.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskhitsmedium.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskhitsmedium.Location = New System.Drawing.Point(836, 317)
        Me.lbleyo_riskhitsmedium.Name = "lbleyo_riskhitsmedium"
        Me.lbleyo_riskhitsmedium.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskhitsmedium.TabIndex = 467
        Me.lbleyo_riskhitsmedium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(794, 298)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(32, 13)
        Me.Label165.TabIndex = 466
        Me.Label165.Text = "High"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskhitsperhigh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskhitsperhigh.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskhitsperhigh.Location = New System.Drawing.Point(887, 298)
        Me.lbleyo_riskhitsperhigh.Name = "lbleyo_riskhitsperhigh"
        Me.lbleyo_riskhitsperhigh.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskhitsperhigh.TabIndex = 465
        Me.lbleyo_riskhitsperhigh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label159.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(877, 280)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(50, 14)
        Me.Label159.TabIndex = 464
        Me.Label159.Text = "% total"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskhitshigh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskhitshigh.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskhitshigh.Location = New System.Drawing.Point(836, 298)
        Me.lbleyo_riskhitshigh.Name = "lbleyo_riskhitshigh"
        Me.lbleyo_riskhitshigh.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskhitshigh.TabIndex = 463
        Me.lbleyo_riskhitshigh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label164.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(826, 281)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(50, 13)
        Me.Label164.TabIndex = 462
        Me.Label164.Text = "No. hits"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(771, 258)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(150, 13)
        Me.Label153.TabIndex = 461
        Me.Label153.Text = "Risk hits by likelihood"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbleyo_adjriskcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_adjriskcost.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_adjriskcost.Location = New System.Drawing.Point(525, 505)
        Me.lbleyo_adjriskcost.Name = "lbleyo_adjriskcost"
        Me.lbleyo_adjriskcost.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_adjriskcost.TabIndex = 460
        Me.lbleyo_adjriskcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_adjriskcost.UseMnemonic = False
        Me.lbleyo_adjriskcostofcont.AutoSize = True
        Me.lbleyo_adjriskcostofcont.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_adjriskcostofcont.Location = New System.Drawing.Point(611, 505)
        Me.lbleyo_adjriskcostofcont.Name = "lbleyo_adjriskcostofcont"
        Me.lbleyo_adjriskcostofcont.Size = New System.Drawing.Size(147, 13)
        Me.lbleyo_adjriskcostofcont.TabIndex = 459
        Me.lbleyo_adjriskcostofcont.Text = "(### % of contingency)"
        Me.lbleyo_adjriskcostofcont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(405, 505)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(114, 13)
        Me.Label162.TabIndex = 458
        Me.Label162.Text = "Risk cost incurred:"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(409, 489)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(110, 13)
        Me.Label156.TabIndex = 457
        Me.Label156.Text = "After mitigation"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label161.AutoSize = True
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(567, 458)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(19, 13)
        Me.Label161.TabIndex = 456
        Me.Label161.Text = "%"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_riskredduetomitigation.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_riskredduetomitigation.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskredduetomitigation.Location = New System.Drawing.Point(521, 458)
        Me.lbleyo_riskredduetomitigation.Name = "lbleyo_riskredduetomitigation"
        Me.lbleyo_riskredduetomitigation.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskredduetomitigation.TabIndex = 455
        Me.lbleyo_riskredduetomitigation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskredduetomitigation.UseMnemonic = False
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(417, 458)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(98, 13)
        Me.Label163.TabIndex = 454
        Me.Label163.Text = "Overall change:"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label158.AutoSize = True
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(566, 438)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(19, 13)
        Me.Label158.TabIndex = 453
        Me.Label158.Text = "%"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_riskcostfactorqhse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskcostfactorqhse.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskcostfactorqhse.Location = New System.Drawing.Point(521, 439)
        Me.lbleyo_riskcostfactorqhse.Name = "lbleyo_riskcostfactorqhse"
        Me.lbleyo_riskcostfactorqhse.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskcostfactorqhse.TabIndex = 452
        Me.lbleyo_riskcostfactorqhse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcostfactorqhse.UseMnemonic = False
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(425, 439)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(90, 13)
        Me.Label160.TabIndex = 451
        Me.Label160.Text = "QHSE staffing:"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label155.AutoSize = True
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(567, 420)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(19, 13)
        Me.Label155.TabIndex = 450
        Me.Label155.Text = "%"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_riskcostfactorpm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskcostfactorpm.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskcostfactorpm.Location = New System.Drawing.Point(521, 420)
        Me.lbleyo_riskcostfactorpm.Name = "lbleyo_riskcostfactorpm"
        Me.lbleyo_riskcostfactorpm.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskcostfactorpm.TabIndex = 449
        Me.lbleyo_riskcostfactorpm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcostfactorpm.UseMnemonic = False
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(396, 420)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(119, 13)
        Me.Label157.TabIndex = 448
        Me.Label157.Text = "Project mgr choice:"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label147.AutoSize = True
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(567, 401)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(19, 13)
        Me.Label147.TabIndex = 447
        Me.Label147.Text = "%"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_riskcostfactorbim.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskcostfactorbim.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskcostfactorbim.Location = New System.Drawing.Point(521, 401)
        Me.lbleyo_riskcostfactorbim.Name = "lbleyo_riskcostfactorbim"
        Me.lbleyo_riskcostfactorbim.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskcostfactorbim.TabIndex = 446
        Me.lbleyo_riskcostfactorbim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcostfactorbim.UseMnemonic = False
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(402, 401)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(113, 13)
        Me.Label154.TabIndex = 445
        Me.Label154.Text = "Use of BIM model:"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label143.AutoSize = True
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(567, 382)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(19, 13)
        Me.Label143.TabIndex = 444
        Me.Label143.Text = "%"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_riskcostfactorinv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskcostfactorinv.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskcostfactorinv.Location = New System.Drawing.Point(521, 382)
        Me.lbleyo_riskcostfactorinv.Name = "lbleyo_riskcostfactorinv"
        Me.lbleyo_riskcostfactorinv.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskcostfactorinv.TabIndex = 443
        Me.lbleyo_riskcostfactorinv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcostfactorinv.UseMnemonic = False
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(379, 382)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(136, 13)
        Me.Label151.TabIndex = 442
        Me.Label151.Text = "Targeted investments:"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(395, 366)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(120, 13)
        Me.Label152.TabIndex = 441
        Me.Label152.Text = "Mitigation affects"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_riskcost.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskcost.Location = New System.Drawing.Point(521, 319)
        Me.lbleyo_riskcost.Name = "lbleyo_riskcost"
        Me.lbleyo_riskcost.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_riskcost.TabIndex = 440
        Me.lbleyo_riskcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcost.UseMnemonic = False
        Me.lbleyo_riskcostofcont.AutoSize = True
        Me.lbleyo_riskcostofcont.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskcostofcont.Location = New System.Drawing.Point(607, 319)
        Me.lbleyo_riskcostofcont.Name = "lbleyo_riskcostofcont"
        Me.lbleyo_riskcostofcont.Size = New System.Drawing.Size(147, 13)
        Me.lbleyo_riskcostofcont.TabIndex = 439
        Me.lbleyo_riskcostofcont.Text = "(### % of contingency)"
        Me.lbleyo_riskcostofcont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(401, 319)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(114, 13)
        Me.Label149.TabIndex = 438
        Me.Label149.Text = "Risk cost incurred:"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(395, 301)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(120, 13)
        Me.Label150.TabIndex = 437
        Me.Label150.Text = "Before mitigation"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskmeacont.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_riskmeacont.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskmeacont.Location = New System.Drawing.Point(521, 274)
        Me.lbleyo_riskmeacont.Name = "lbleyo_riskmeacont"
        Me.lbleyo_riskmeacont.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_riskmeacont.TabIndex = 436
        Me.lbleyo_riskmeacont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskmeacont.UseMnemonic = False
        Me.label201.AutoSize = True
        Me.label201.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label201.ForeColor = System.Drawing.Color.Black
        Me.label201.Location = New System.Drawing.Point(409, 274)
        Me.label201.Name = "label201"
        Me.label201.Size = New System.Drawing.Size(106, 13)
        Me.label201.TabIndex = 435
        Me.label201.Text = "Measure of level:"
        Me.label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcontinbid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_riskcontinbid.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_riskcontinbid.Location = New System.Drawing.Point(521, 255)
        Me.lbleyo_riskcontinbid.Name = "lbleyo_riskcontinbid"
        Me.lbleyo_riskcontinbid.Size = New System.Drawing.Size(80, 15)
        Me.lbleyo_riskcontinbid.TabIndex = 434
        Me.lbleyo_riskcontinbid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_riskcontinbid.UseMnemonic = False
        Me.Label148.AutoSize = True
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(397, 255)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(118, 13)
        Me.Label148.TabIndex = 433
        Me.Label148.Text = "Contingency in bid:"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label139.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label139.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label139.Location = New System.Drawing.Point(627, 232)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(138, 18)
        Me.Label139.TabIndex = 432
        Me.Label139.Text = "RISK MANGEMENT"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.label200.AutoSize = True
        Me.label200.ForeColor = System.Drawing.Color.Black
        Me.label200.Location = New System.Drawing.Point(211, 175)
        Me.label200.Name = "label200"
        Me.label200.Size = New System.Drawing.Size(19, 13)
        Me.label200.TabIndex = 431
        Me.label200.Text = "%"
        Me.label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_conredinbldcst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_conredinbldcst.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_conredinbldcst.Location = New System.Drawing.Point(165, 175)
        Me.lbleyo_conredinbldcst.Name = "lbleyo_conredinbldcst"
        Me.lbleyo_conredinbldcst.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_conredinbldcst.TabIndex = 430
        Me.lbleyo_conredinbldcst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_conredinbldcst.UseMnemonic = False
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(34, 176)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(128, 13)
        Me.Label145.TabIndex = 429
        Me.Label145.Text = "Change in build cost:"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label145.UseMnemonic = False
        Me.Label146.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label146.Location = New System.Drawing.Point(17, 138)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(233, 39)
        Me.Label146.TabIndex = 428
        Me.Label146.Text = "CHOICE OF CONSULTANT DESIGNER FOR DESIGN AND BUILD JOBS"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label146.UseMnemonic = False
        Me.Label135.AutoSize = True
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(940, 182)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(19, 13)
        Me.Label135.TabIndex = 427
        Me.Label135.Text = "%"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_incjobcostinefflab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_incjobcostinefflab.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_incjobcostinefflab.Location = New System.Drawing.Point(895, 182)
        Me.lbleyo_incjobcostinefflab.Name = "lbleyo_incjobcostinefflab"
        Me.lbleyo_incjobcostinefflab.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_incjobcostinefflab.TabIndex = 426
        Me.lbleyo_incjobcostinefflab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_incjobcostinefflab.UseMnemonic = False
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(618, 182)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(274, 13)
        Me.Label141.TabIndex = 425
        Me.Label141.Text = "Increase in job costs due to ineffective labour:"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label142.AutoSize = True
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(940, 162)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(19, 13)
        Me.Label142.TabIndex = 424
        Me.Label142.Text = "%"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_inefflab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_inefflab.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_inefflab.Location = New System.Drawing.Point(895, 163)
        Me.lbleyo_inefflab.Name = "lbleyo_inefflab"
        Me.lbleyo_inefflab.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_inefflab.TabIndex = 423
        Me.lbleyo_inefflab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_inefflab.UseMnemonic = False
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(779, 166)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(113, 13)
        Me.Label144.TabIndex = 422
        Me.Label144.Text = "Ineffective labour:"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label132.AutoSize = True
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(940, 136)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(19, 13)
        Me.Label132.TabIndex = 421
        Me.Label132.Text = "%"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_incjobcostsubprem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_incjobcostsubprem.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_incjobcostsubprem.Location = New System.Drawing.Point(895, 136)
        Me.lbleyo_incjobcostsubprem.Name = "lbleyo_incjobcostsubprem"
        Me.lbleyo_incjobcostsubprem.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_incjobcostsubprem.TabIndex = 420
        Me.lbleyo_incjobcostsubprem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_incjobcostsubprem.UseMnemonic = False
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(578, 136)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(314, 13)
        Me.Label137.TabIndex = 419
        Me.Label137.Text = "Increase in job costs due to subcontractor premiums:"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label138.AutoSize = True
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(940, 117)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(19, 13)
        Me.Label138.TabIndex = 418
        Me.Label138.Text = "%"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_labusedwassub.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_labusedwassub.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_labusedwassub.Location = New System.Drawing.Point(895, 117)
        Me.lbleyo_labusedwassub.Name = "lbleyo_labusedwassub"
        Me.lbleyo_labusedwassub.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_labusedwassub.TabIndex = 417
        Me.lbleyo_labusedwassub.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_labusedwassub.UseMnemonic = False
        Me.Label140.AutoSize = True
    End Sub

End Class
