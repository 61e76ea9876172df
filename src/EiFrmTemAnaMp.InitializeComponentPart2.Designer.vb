Partial Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    ' This part was missing from the project and has been rewritten: it finishes the
    ' procurement panel (FilterProPanel) begun in part 1 and lays out the overheads panel
    ' (Pan_Fi_Ovh) up to the overheads grid's second column, which part 3 completes. The
    ' static label texts were lost and are written afresh from what the Load code shows.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle264 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle265 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle266 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle267 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lbleyo_perjwl.TabIndex = 371
        Me.lbleyo_perjwl.Text = "(???% large jobs)"
        Me.lbleyo_perjwl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjwl.UseMnemonic = False
        '
        'lbleyo_njws
        '
        Me.lbleyo_njws.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_njws.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njws.Location = New System.Drawing.Point(246, 190)
        Me.lbleyo_njws.Name = "lbleyo_njws"
        Me.lbleyo_njws.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njws.TabIndex = 370
        Me.lbleyo_njws.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njws.UseMnemonic = False
        '
        'lbleyo_njwm
        '
        Me.lbleyo_njwm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_njwm.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njwm.Location = New System.Drawing.Point(246, 171)
        Me.lbleyo_njwm.Name = "lbleyo_njwm"
        Me.lbleyo_njwm.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njwm.TabIndex = 369
        Me.lbleyo_njwm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njwm.UseMnemonic = False
        '
        'lbleyo_njwl
        '
        Me.lbleyo_njwl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_njwl.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njwl.Location = New System.Drawing.Point(246, 152)
        Me.lbleyo_njwl.Name = "lbleyo_njwl"
        Me.lbleyo_njwl.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njwl.TabIndex = 368
        Me.lbleyo_njwl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njwl.UseMnemonic = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(170, 152)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 367
        Me.Label48.Text = "Size of job:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_njwdb
        '
        Me.lbleyo_njwdb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_njwdb.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njwdb.Location = New System.Drawing.Point(246, 123)
        Me.lbleyo_njwdb.Name = "lbleyo_njwdb"
        Me.lbleyo_njwdb.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njwdb.TabIndex = 366
        Me.lbleyo_njwdb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njwdb.UseMnemonic = False
        '
        'lbleyo_perjwdb
        '
        Me.lbleyo_perjwdb.AutoSize = True
        Me.lbleyo_perjwdb.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjwdb.Location = New System.Drawing.Point(291, 123)
        Me.lbleyo_perjwdb.Name = "lbleyo_perjwdb"
        Me.lbleyo_perjwdb.Size = New System.Drawing.Size(133, 13)
        Me.lbleyo_perjwdb.TabIndex = 365
        Me.lbleyo_perjwdb.Text = "(???% design & build)"
        Me.lbleyo_perjwdb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjwdb.UseMnemonic = False
        '
        'lbleyo_perjwbo
        '
        Me.lbleyo_perjwbo.AutoSize = True
        Me.lbleyo_perjwbo.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjwbo.Location = New System.Drawing.Point(291, 104)
        Me.lbleyo_perjwbo.Name = "lbleyo_perjwbo"
        Me.lbleyo_perjwbo.Size = New System.Drawing.Size(108, 13)
        Me.lbleyo_perjwbo.TabIndex = 364
        Me.lbleyo_perjwbo.Text = "(???% build only)"
        Me.lbleyo_perjwbo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjwbo.UseMnemonic = False
        '
        'lbleyo_njwbo
        '
        Me.lbleyo_njwbo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_njwbo.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njwbo.Location = New System.Drawing.Point(246, 104)
        Me.lbleyo_njwbo.Name = "lbleyo_njwbo"
        Me.lbleyo_njwbo.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njwbo.TabIndex = 363
        Me.lbleyo_njwbo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njwbo.UseMnemonic = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(170, 104)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(77, 13)
        Me.Label114.TabIndex = 362
        Me.Label114.Text = "Type of job:"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(186, 59)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(57, 13)
        Me.Label112.TabIndex = 361
        Me.Label112.Text = "Jobs won"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(291, 216)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(177, 13)
        Me.Label109.TabIndex = 360
        Me.Label109.Text = "(design and build jobs only)"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_perjoblosshighbid
        '
        Me.lbleyo_perjoblosshighbid.AutoSize = True
        Me.lbleyo_perjoblosshighbid.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblosshighbid.Location = New System.Drawing.Point(291, 462)
        Me.lbleyo_perjoblosshighbid.Name = "lbleyo_perjoblosshighbid"
        Me.lbleyo_perjoblosshighbid.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblosshighbid.TabIndex = 359
        Me.lbleyo_perjoblosshighbid.Text = "(??? %)"
        Me.lbleyo_perjoblosshighbid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblosshighbid.UseMnemonic = False
        '
        'lbleyo_joblosshighbid
        '
        Me.lbleyo_joblosshighbid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblosshighbid.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblosshighbid.Location = New System.Drawing.Point(246, 462)
        Me.lbleyo_joblosshighbid.Name = "lbleyo_joblosshighbid"
        Me.lbleyo_joblosshighbid.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblosshighbid.TabIndex = 358
        Me.lbleyo_joblosshighbid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblosshighbid.UseMnemonic = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(163, 462)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(84, 13)
        Me.Label104.TabIndex = 357
        Me.Label104.Text = "Bid too high:"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjoblosslowbid
        '
        Me.lbleyo_perjoblosslowbid.AutoSize = True
        Me.lbleyo_perjoblosslowbid.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblosslowbid.Location = New System.Drawing.Point(291, 443)
        Me.lbleyo_perjoblosslowbid.Name = "lbleyo_perjoblosslowbid"
        Me.lbleyo_perjoblosslowbid.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblosslowbid.TabIndex = 356
        Me.lbleyo_perjoblosslowbid.Text = "(??? %)"
        Me.lbleyo_perjoblosslowbid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblosslowbid.UseMnemonic = False
        '
        'lbleyo_joblosslowbid
        '
        Me.lbleyo_joblosslowbid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblosslowbid.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblosslowbid.Location = New System.Drawing.Point(246, 443)
        Me.lbleyo_joblosslowbid.Name = "lbleyo_joblosslowbid"
        Me.lbleyo_joblosslowbid.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblosslowbid.TabIndex = 355
        Me.lbleyo_joblosslowbid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblosslowbid.UseMnemonic = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(170, 443)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(77, 13)
        Me.Label107.TabIndex = 354
        Me.Label107.Text = "Bid too low:"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjoblossclientrelcr
        '
        Me.lbleyo_perjoblossclientrelcr.AutoSize = True
        Me.lbleyo_perjoblossclientrelcr.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblossclientrelcr.Location = New System.Drawing.Point(291, 424)
        Me.lbleyo_perjoblossclientrelcr.Name = "lbleyo_perjoblossclientrelcr"
        Me.lbleyo_perjoblossclientrelcr.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblossclientrelcr.TabIndex = 353
        Me.lbleyo_perjoblossclientrelcr.Text = "(??? %)"
        Me.lbleyo_perjoblossclientrelcr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblossclientrelcr.UseMnemonic = False
        '
        'lbleyo_joblossclientrelcr
        '
        Me.lbleyo_joblossclientrelcr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblossclientrelcr.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblossclientrelcr.Location = New System.Drawing.Point(246, 424)
        Me.lbleyo_joblossclientrelcr.Name = "lbleyo_joblossclientrelcr"
        Me.lbleyo_joblossclientrelcr.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblossclientrelcr.TabIndex = 352
        Me.lbleyo_joblossclientrelcr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblossclientrelcr.UseMnemonic = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(39, 424)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(208, 13)
        Me.Label110.TabIndex = 351
        Me.Label110.Text = "Competitor's client relationship:"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjoblossclientreltb
        '
        Me.lbleyo_perjoblossclientreltb.AutoSize = True
        Me.lbleyo_perjoblossclientreltb.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblossclientreltb.Location = New System.Drawing.Point(291, 405)
        Me.lbleyo_perjoblossclientreltb.Name = "lbleyo_perjoblossclientreltb"
        Me.lbleyo_perjoblossclientreltb.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblossclientreltb.TabIndex = 350
        Me.lbleyo_perjoblossclientreltb.Text = "(??? %)"
        Me.lbleyo_perjoblossclientreltb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblossclientreltb.UseMnemonic = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(64, 405)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(183, 13)
        Me.Label113.TabIndex = 349
        Me.Label113.Text = "Client relationship too poor:"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjoblossconbim
        '
        Me.lbleyo_perjoblossconbim.AutoSize = True
        Me.lbleyo_perjoblossconbim.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblossconbim.Location = New System.Drawing.Point(291, 386)
        Me.lbleyo_perjoblossconbim.Name = "lbleyo_perjoblossconbim"
        Me.lbleyo_perjoblossconbim.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblossconbim.TabIndex = 347
        Me.lbleyo_perjoblossconbim.Text = "(??? %)"
        Me.lbleyo_perjoblossconbim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblossconbim.UseMnemonic = False
        '
        'lbleyo_joblossconbim
        '
        Me.lbleyo_joblossconbim.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblossconbim.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblossconbim.Location = New System.Drawing.Point(246, 386)
        Me.lbleyo_joblossconbim.Name = "lbleyo_joblossconbim"
        Me.lbleyo_joblossconbim.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblossconbim.TabIndex = 346
        Me.lbleyo_joblossconbim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblossconbim.UseMnemonic = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(108, 386)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(139, 13)
        Me.Label102.TabIndex = 345
        Me.Label102.Text = "Consultant use of BIM:"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjoblossconexp
        '
        Me.lbleyo_perjoblossconexp.AutoSize = True
        Me.lbleyo_perjoblossconexp.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblossconexp.Location = New System.Drawing.Point(291, 367)
        Me.lbleyo_perjoblossconexp.Name = "lbleyo_perjoblossconexp"
        Me.lbleyo_perjoblossconexp.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblossconexp.TabIndex = 344
        Me.lbleyo_perjoblossconexp.Text = "(??? %)"
        Me.lbleyo_perjoblossconexp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblossconexp.UseMnemonic = False
        '
        'lbleyo_joblossconexp
        '
        Me.lbleyo_joblossconexp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblossconexp.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblossconexp.Location = New System.Drawing.Point(246, 367)
        Me.lbleyo_joblossconexp.Name = "lbleyo_joblossconexp"
        Me.lbleyo_joblossconexp.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblossconexp.TabIndex = 343
        Me.lbleyo_joblossconexp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblossconexp.UseMnemonic = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(108, 367)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(139, 13)
        Me.Label100.TabIndex = 342
        Me.Label100.Text = "Consultant experience:"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjoblossworkload
        '
        Me.lbleyo_perjoblossworkload.AutoSize = True
        Me.lbleyo_perjoblossworkload.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblossworkload.Location = New System.Drawing.Point(291, 348)
        Me.lbleyo_perjoblossworkload.Name = "lbleyo_perjoblossworkload"
        Me.lbleyo_perjoblossworkload.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblossworkload.TabIndex = 341
        Me.lbleyo_perjoblossworkload.Text = "(??? %)"
        Me.lbleyo_perjoblossworkload.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblossworkload.UseMnemonic = False
        '
        'lbleyo_joblossworkload
        '
        Me.lbleyo_joblossworkload.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblossworkload.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblossworkload.Location = New System.Drawing.Point(246, 348)
        Me.lbleyo_joblossworkload.Name = "lbleyo_joblossworkload"
        Me.lbleyo_joblossworkload.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblossworkload.TabIndex = 340
        Me.lbleyo_joblossworkload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblossworkload.UseMnemonic = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(64, 348)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(183, 13)
        Me.Label98.TabIndex = 339
        Me.Label98.Text = "Workload beyond capital base:"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_perjoblossnumjobs
        '
        Me.lbleyo_perjoblossnumjobs.AutoSize = True
        Me.lbleyo_perjoblossnumjobs.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_perjoblossnumjobs.Location = New System.Drawing.Point(291, 329)
        Me.lbleyo_perjoblossnumjobs.Name = "lbleyo_perjoblossnumjobs"
        Me.lbleyo_perjoblossnumjobs.Size = New System.Drawing.Size(46, 13)
        Me.lbleyo_perjoblossnumjobs.TabIndex = 338
        Me.lbleyo_perjoblossnumjobs.Text = "(??? %)"
        Me.lbleyo_perjoblossnumjobs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_perjoblossnumjobs.UseMnemonic = False
        '
        'lbleyo_joblossnumjobs
        '
        Me.lbleyo_joblossnumjobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_joblossnumjobs.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_joblossnumjobs.Location = New System.Drawing.Point(246, 329)
        Me.lbleyo_joblossnumjobs.Name = "lbleyo_joblossnumjobs"
        Me.lbleyo_joblossnumjobs.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_joblossnumjobs.TabIndex = 337
        Me.lbleyo_joblossnumjobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_joblossnumjobs.UseMnemonic = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(77, 329)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(170, 13)
        Me.Label96.TabIndex = 336
        Me.Label96.Text = "Too many current contracts:"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(89, 235)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(158, 13)
        Me.Label92.TabIndex = 335
        Me.Label92.Text = "Consultant BIM weighting:"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(46, 216)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(201, 13)
        Me.Label91.TabIndex = 334
        Me.Label91.Text = "Consultant experience weighting:"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(126, 78)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(121, 13)
        Me.Label93.TabIndex = 332
        Me.Label93.Text = "Number of jobs won:"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_sr
        '
        Me.lbleyo_sr.AutoSize = True
        Me.lbleyo_sr.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_sr.Location = New System.Drawing.Point(291, 78)
        Me.lbleyo_sr.Name = "lbleyo_sr"
        Me.lbleyo_sr.Size = New System.Drawing.Size(127, 13)
        Me.lbleyo_sr.TabIndex = 330
        Me.lbleyo_sr.Text = "(??? % success rate)"
        Me.lbleyo_sr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_sr.UseMnemonic = False
        '
        'lbleyo_njw
        '
        Me.lbleyo_njw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_njw.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njw.Location = New System.Drawing.Point(246, 78)
        Me.lbleyo_njw.Name = "lbleyo_njw"
        Me.lbleyo_njw.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njw.TabIndex = 329
        Me.lbleyo_njw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njw.UseMnemonic = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(101, 28)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(146, 13)
        Me.Label103.TabIndex = 328
        Me.Label103.Text = "Number of jobs bid for:"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_njo
        '
        Me.lbleyo_njo.AutoSize = True
        Me.lbleyo_njo.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njo.Location = New System.Drawing.Point(291, 28)
        Me.lbleyo_njo.Name = "lbleyo_njo"
        Me.lbleyo_njo.Size = New System.Drawing.Size(146, 13)
        Me.lbleyo_njo.TabIndex = 327
        Me.lbleyo_njo.Text = "(out of ??? identified)"
        Me.lbleyo_njo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbleyo_njo.UseMnemonic = False
        '
        'lbleyo_njbf
        '
        Me.lbleyo_njbf.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbleyo_njbf.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_njbf.Location = New System.Drawing.Point(246, 28)
        Me.lbleyo_njbf.Name = "lbleyo_njbf"
        Me.lbleyo_njbf.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_njbf.TabIndex = 326
        Me.lbleyo_njbf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_njbf.UseMnemonic = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(158, 9)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(85, 13)
        Me.Label106.TabIndex = 325
        Me.Label106.Text = "Jobs bid for"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox5
        '
        Me.ListBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox5.ForeColor = System.Drawing.Color.Black
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(908, 597)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(72, 17)
        Me.ListBox5.TabIndex = 6
        Me.ListBox5.Visible = False
        '
        'ListBox6
        '
        Me.ListBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.ListBox6.ForeColor = System.Drawing.Color.Black
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(865, 597)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(40, 17)
        Me.ListBox6.TabIndex = 4
        Me.ListBox6.Visible = False
        '
        'Pan_Fi_Ovh
        '
        Me.Pan_Fi_Ovh.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label43)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label47)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label84)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_bidcosttotovh)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label87)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label83)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqsharesjobs)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label85)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label78)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqsharemjobs)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label82)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label75)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqshareljobs)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label77)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label74)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label72)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label73)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqshareovr)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqshareuk)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label71)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label70)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label69)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label68)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label67)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label66)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label65)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label64)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqsharews)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqshareene)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqsharetra)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqsharebc)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label41)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label60)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label61)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label62)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_mrkpreqshareind)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label63)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label45)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Dgv_Results_Ovh1)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label50)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label52)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_ipmpcosttotovh)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label53)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label76)
        Me.Pan_Fi_Ovh.Controls.Add(Me.lbleyo_ilpcosttotovh)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label79)
        Me.Pan_Fi_Ovh.Controls.Add(Me.Label80)
        Me.Pan_Fi_Ovh.Controls.Add(Me.ListBox1)
        Me.Pan_Fi_Ovh.Controls.Add(Me.ListBox2)
        Me.Pan_Fi_Ovh.Location = New System.Drawing.Point(5, 61)
        Me.Pan_Fi_Ovh.Name = "Pan_Fi_Ovh"
        Me.Pan_Fi_Ovh.Size = New System.Drawing.Size(960, 539)
        Me.Pan_Fi_Ovh.TabIndex = 403
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.Location = New System.Drawing.Point(56, 14)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(209, 18)
        Me.Label43.TabIndex = 392
        Me.Label43.Text = "JOBS IDENTIFIED"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(38, 35)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(245, 13)
        Me.Label47.TabIndex = 391
        Me.Label47.Text = "(% of the value of all jobs identified)"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(622, 178)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(112, 13)
        Me.Label84.TabIndex = 390
        Me.Label84.Text = "% total overheads"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_bidcosttotovh
        '
        Me.lbleyo_bidcosttotovh.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_bidcosttotovh.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_bidcosttotovh.Location = New System.Drawing.Point(576, 178)
        Me.lbleyo_bidcosttotovh.Name = "lbleyo_bidcosttotovh"
        Me.lbleyo_bidcosttotovh.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_bidcosttotovh.TabIndex = 389
        Me.lbleyo_bidcosttotovh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_bidcosttotovh.UseMnemonic = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(480, 178)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(90, 13)
        Me.Label87.TabIndex = 388
        Me.Label87.Text = "Bidding costs:"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(252, 302)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(19, 13)
        Me.Label83.TabIndex = 387
        Me.Label83.Text = "%"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_mrkpreqsharesjobs
        '
        Me.lbleyo_mrkpreqsharesjobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqsharesjobs.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqsharesjobs.Location = New System.Drawing.Point(206, 302)
        Me.lbleyo_mrkpreqsharesjobs.Name = "lbleyo_mrkpreqsharesjobs"
        Me.lbleyo_mrkpreqsharesjobs.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqsharesjobs.TabIndex = 386
        Me.lbleyo_mrkpreqsharesjobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqsharesjobs.UseMnemonic = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(129, 302)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(71, 13)
        Me.Label85.TabIndex = 385
        Me.Label85.Text = "Small jobs:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(252, 283)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(19, 13)
        Me.Label78.TabIndex = 384
        Me.Label78.Text = "%"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_mrkpreqsharemjobs
        '
        Me.lbleyo_mrkpreqsharemjobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqsharemjobs.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqsharemjobs.Location = New System.Drawing.Point(206, 283)
        Me.lbleyo_mrkpreqsharemjobs.Name = "lbleyo_mrkpreqsharemjobs"
        Me.lbleyo_mrkpreqsharemjobs.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqsharemjobs.TabIndex = 383
        Me.lbleyo_mrkpreqsharemjobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqsharemjobs.UseMnemonic = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(123, 283)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(77, 13)
        Me.Label82.TabIndex = 382
        Me.Label82.Text = "Medium jobs:"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(252, 264)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(19, 13)
        Me.Label75.TabIndex = 381
        Me.Label75.Text = "%"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_mrkpreqshareljobs
        '
        Me.lbleyo_mrkpreqshareljobs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqshareljobs.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqshareljobs.Location = New System.Drawing.Point(206, 264)
        Me.lbleyo_mrkpreqshareljobs.Name = "lbleyo_mrkpreqshareljobs"
        Me.lbleyo_mrkpreqshareljobs.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqshareljobs.TabIndex = 380
        Me.lbleyo_mrkpreqshareljobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqshareljobs.UseMnemonic = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(129, 264)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(71, 13)
        Me.Label77.TabIndex = 379
        Me.Label77.Text = "Large jobs:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(101, 245)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(99, 13)
        Me.Label74.TabIndex = 378
        Me.Label74.Text = "By size of job"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(252, 200)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(19, 13)
        Me.Label72.TabIndex = 377
        Me.Label72.Text = "%"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(252, 219)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(19, 13)
        Me.Label73.TabIndex = 376
        Me.Label73.Text = "%"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_mrkpreqshareovr
        '
        Me.lbleyo_mrkpreqshareovr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqshareovr.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqshareovr.Location = New System.Drawing.Point(206, 219)
        Me.lbleyo_mrkpreqshareovr.Name = "lbleyo_mrkpreqshareovr"
        Me.lbleyo_mrkpreqshareovr.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqshareovr.TabIndex = 375
        Me.lbleyo_mrkpreqshareovr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqshareovr.UseMnemonic = False
        '
        'lbleyo_mrkpreqshareuk
        '
        Me.lbleyo_mrkpreqshareuk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqshareuk.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqshareuk.Location = New System.Drawing.Point(206, 200)
        Me.lbleyo_mrkpreqshareuk.Name = "lbleyo_mrkpreqshareuk"
        Me.lbleyo_mrkpreqshareuk.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqshareuk.TabIndex = 374
        Me.lbleyo_mrkpreqshareuk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqshareuk.UseMnemonic = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(141, 219)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(59, 13)
        Me.Label71.TabIndex = 373
        Me.Label71.Text = "Overseas:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(178, 200)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 13)
        Me.Label70.TabIndex = 372
        Me.Label70.Text = "UK:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(122, 181)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(78, 13)
        Me.Label69.TabIndex = 371
        Me.Label69.Text = "By location"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(252, 155)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(19, 13)
        Me.Label68.TabIndex = 370
        Me.Label68.Text = "%"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(252, 136)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(19, 13)
        Me.Label67.TabIndex = 369
        Me.Label67.Text = "%"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(252, 117)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(19, 13)
        Me.Label66.TabIndex = 368
        Me.Label66.Text = "%"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(252, 98)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(19, 13)
        Me.Label65.TabIndex = 367
        Me.Label65.Text = "%"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(252, 79)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(19, 13)
        Me.Label64.TabIndex = 366
        Me.Label64.Text = "%"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbleyo_mrkpreqsharews
        '
        Me.lbleyo_mrkpreqsharews.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqsharews.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqsharews.Location = New System.Drawing.Point(206, 155)
        Me.lbleyo_mrkpreqsharews.Name = "lbleyo_mrkpreqsharews"
        Me.lbleyo_mrkpreqsharews.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqsharews.TabIndex = 365
        Me.lbleyo_mrkpreqsharews.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqsharews.UseMnemonic = False
        '
        'lbleyo_mrkpreqshareene
        '
        Me.lbleyo_mrkpreqshareene.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqshareene.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqshareene.Location = New System.Drawing.Point(206, 136)
        Me.lbleyo_mrkpreqshareene.Name = "lbleyo_mrkpreqshareene"
        Me.lbleyo_mrkpreqshareene.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqshareene.TabIndex = 364
        Me.lbleyo_mrkpreqshareene.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqshareene.UseMnemonic = False
        '
        'lbleyo_mrkpreqsharetra
        '
        Me.lbleyo_mrkpreqsharetra.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqsharetra.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqsharetra.Location = New System.Drawing.Point(206, 117)
        Me.lbleyo_mrkpreqsharetra.Name = "lbleyo_mrkpreqsharetra"
        Me.lbleyo_mrkpreqsharetra.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqsharetra.TabIndex = 363
        Me.lbleyo_mrkpreqsharetra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqsharetra.UseMnemonic = False
        '
        'lbleyo_mrkpreqsharebc
        '
        Me.lbleyo_mrkpreqsharebc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqsharebc.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqsharebc.Location = New System.Drawing.Point(206, 98)
        Me.lbleyo_mrkpreqsharebc.Name = "lbleyo_mrkpreqsharebc"
        Me.lbleyo_mrkpreqsharebc.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqsharebc.TabIndex = 362
        Me.lbleyo_mrkpreqsharebc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqsharebc.UseMnemonic = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(92, 155)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 13)
        Me.Label41.TabIndex = 361
        Me.Label41.Text = "Water and sewage:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(154, 136)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(46, 13)
        Me.Label60.TabIndex = 360
        Me.Label60.Text = "Energy:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(135, 117)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 13)
        Me.Label61.TabIndex = 359
        Me.Label61.Text = "Transport:"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(48, 98)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(152, 13)
        Me.Label62.TabIndex = 358
        Me.Label62.Text = "Building and commercial:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbleyo_mrkpreqshareind
        '
        Me.lbleyo_mrkpreqshareind.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbleyo_mrkpreqshareind.ForeColor = System.Drawing.Color.Black
        Me.lbleyo_mrkpreqshareind.Location = New System.Drawing.Point(206, 79)
        Me.lbleyo_mrkpreqshareind.Name = "lbleyo_mrkpreqshareind"
        Me.lbleyo_mrkpreqshareind.Size = New System.Drawing.Size(40, 15)
        Me.lbleyo_mrkpreqshareind.TabIndex = 357
        Me.lbleyo_mrkpreqshareind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbleyo_mrkpreqshareind.UseMnemonic = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(129, 79)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(71, 13)
        Me.Label63.TabIndex = 356
        Me.Label63.Text = "Industrial:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(136, 60)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 13)
        Me.Label45.TabIndex = 355
        Me.Label45.Text = "By sector"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dgv_Results_Ovh1
        '
        Me.Dgv_Results_Ovh1.AllowUserToAddRows = False
        Me.Dgv_Results_Ovh1.AllowUserToDeleteRows = False
        Me.Dgv_Results_Ovh1.AllowUserToResizeColumns = False
        Me.Dgv_Results_Ovh1.AllowUserToResizeRows = False
        Me.Dgv_Results_Ovh1.AutoGenerateColumns = False
        Me.Dgv_Results_Ovh1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Ovh1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle264.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle264.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle264.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle264.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle264.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle264.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle264.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Results_Ovh1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle264
        Me.Dgv_Results_Ovh1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Results_Ovh1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OvhDescriptionColumn, Me.ad_ohreqstaffalloc, Me.ad_ohnetstaffingaffect})
        Me.Dgv_Results_Ovh1.DataSource = Me.Bindingsource_Ovh1
        DataGridViewCellStyle265.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle265.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle265.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle265.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle265.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle265.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle265.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Results_Ovh1.DefaultCellStyle = DataGridViewCellStyle265
        Me.Dgv_Results_Ovh1.GridColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Dgv_Results_Ovh1.Location = New System.Drawing.Point(427, 45)
        Me.Dgv_Results_Ovh1.MultiSelect = False
        Me.Dgv_Results_Ovh1.Name = "Dgv_Results_Ovh1"
        Me.Dgv_Results_Ovh1.ReadOnly = True
        Me.Dgv_Results_Ovh1.RowHeadersVisible = False
        Me.Dgv_Results_Ovh1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv_Results_Ovh1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv_Results_Ovh1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Results_Ovh1.Size = New System.Drawing.Size(310, 90)
        Me.Dgv_Results_Ovh1.TabIndex = 354
        '
        'OvhDescriptionColumn
        '
        Me.OvhDescriptionColumn.DataPropertyName = "ad_ohdesc"
        DataGridViewCellStyle266.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OvhDescriptionColumn.DefaultCellStyle = DataGridViewCellStyle266
        Me.OvhDescriptionColumn.HeaderText = "Department"
        Me.OvhDescriptionColumn.Name = "ad_ohdesc"
        Me.OvhDescriptionColumn.ReadOnly = True
        Me.OvhDescriptionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OvhDescriptionColumn.Width = 140
        '
        'ad_ohreqstaffalloc
        '
        Me.ad_ohreqstaffalloc.DataPropertyName = "ad_ohreqstaffalloc"
        DataGridViewCellStyle267.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle267.Format = "##0 \%"
        Me.ad_ohreqstaffalloc.DefaultCellStyle = DataGridViewCellStyle267
        Me.ad_ohreqstaffalloc.HeaderText = "Staffing level"
        Me.ad_ohreqstaffalloc.Name = "ad_ohreqstaffalloc"
    End Sub

End Class
