Partial Public Class form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'TTN12
        '
        Me.TTN12.Location = New System.Drawing.Point(240, 109)
        Me.TTN12.Name = "TTN12"
        Me.TTN12.Size = New System.Drawing.Size(44, 20)
        Me.TTN12.TabIndex = 551
        Me.TTN12.Tag = "octet3"
        '
        'TTN02
        '
        Me.TTN02.Location = New System.Drawing.Point(186, 109)
        Me.TTN02.Name = "TTN02"
        Me.TTN02.Size = New System.Drawing.Size(44, 20)
        Me.TTN02.TabIndex = 549
        Me.TTN02.TabStop = False
        Me.TTN02.Tag = "octet2"
        '
        'TTN22
        '
        Me.TTN22.Location = New System.Drawing.Point(294, 109)
        Me.TTN22.Name = "TTN22"
        Me.TTN22.Size = New System.Drawing.Size(44, 20)
        Me.TTN22.TabIndex = 554
        '
        'TextBox356
        '
        Me.TextBox356.Location = New System.Drawing.Point(132, 109)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New System.Drawing.Size(44, 20)
        Me.TextBox356.TabIndex = 548
        Me.TextBox356.TabStop = False
        Me.TextBox356.Tag = "octet1"
        '
        'TextBox357
        '
        Me.TextBox357.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox357.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox357.Location = New System.Drawing.Point(946, 79)
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.ReadOnly = True
        Me.TextBox357.Size = New System.Drawing.Size(10, 22)
        Me.TextBox357.TabIndex = 578
        Me.TextBox357.TabStop = False
        Me.TextBox357.Tag = "Period"
        Me.TextBox357.Text = "."
        '
        'TextBox358
        '
        Me.TextBox358.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox358.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox358.Location = New System.Drawing.Point(892, 79)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.ReadOnly = True
        Me.TextBox358.Size = New System.Drawing.Size(10, 22)
        Me.TextBox358.TabIndex = 577
        Me.TextBox358.TabStop = False
        Me.TextBox358.Tag = "Period"
        Me.TextBox358.Text = "."
        '
        'TextBox359
        '
        Me.TextBox359.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox359.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox359.Location = New System.Drawing.Point(838, 79)
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.ReadOnly = True
        Me.TextBox359.Size = New System.Drawing.Size(10, 22)
        Me.TextBox359.TabIndex = 576
        Me.TextBox359.TabStop = False
        Me.TextBox359.Tag = "Period"
        Me.TextBox359.Text = "."
        '
        'TTB11
        '
        Me.TTB11.Location = New System.Drawing.Point(902, 80)
        Me.TTB11.Name = "TTB11"
        Me.TTB11.Size = New System.Drawing.Size(44, 20)
        Me.TTB11.TabIndex = 546
        Me.TTB11.Tag = "octet3"
        '
        'TTB01
        '
        Me.TTB01.Location = New System.Drawing.Point(848, 80)
        Me.TTB01.Name = "TTB01"
        Me.TTB01.Size = New System.Drawing.Size(44, 20)
        Me.TTB01.TabIndex = 545
        Me.TTB01.TabStop = False
        Me.TTB01.Tag = "octet2"
        '
        'TTB21
        '
        Me.TTB21.Location = New System.Drawing.Point(956, 80)
        Me.TTB21.Name = "TTB21"
        Me.TTB21.Size = New System.Drawing.Size(44, 20)
        Me.TTB21.TabIndex = 547
        '
        'TextBox363
        '
        Me.TextBox363.Location = New System.Drawing.Point(794, 80)
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New System.Drawing.Size(44, 20)
        Me.TextBox363.TabIndex = 543
        Me.TextBox363.TabStop = False
        Me.TextBox363.Tag = "octet1"
        '
        'TextBox364
        '
        Me.TextBox364.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox364.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox364.Location = New System.Drawing.Point(723, 79)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.ReadOnly = True
        Me.TextBox364.Size = New System.Drawing.Size(10, 22)
        Me.TextBox364.TabIndex = 575
        Me.TextBox364.TabStop = False
        Me.TextBox364.Tag = "Period"
        Me.TextBox364.Text = "."
        '
        'TextBox365
        '
        Me.TextBox365.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox365.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox365.Location = New System.Drawing.Point(669, 79)
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.ReadOnly = True
        Me.TextBox365.Size = New System.Drawing.Size(10, 22)
        Me.TextBox365.TabIndex = 574
        Me.TextBox365.TabStop = False
        Me.TextBox365.Tag = "Period"
        Me.TextBox365.Text = "."
        '
        'TextBox366
        '
        Me.TextBox366.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox366.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox366.Location = New System.Drawing.Point(615, 79)
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.ReadOnly = True
        Me.TextBox366.Size = New System.Drawing.Size(10, 22)
        Me.TextBox366.TabIndex = 573
        Me.TextBox366.TabStop = False
        Me.TextBox366.Tag = "Period"
        Me.TextBox366.Text = "."
        '
        'TTL11
        '
        Me.TTL11.Location = New System.Drawing.Point(679, 80)
        Me.TTL11.Name = "TTL11"
        Me.TTL11.Size = New System.Drawing.Size(44, 20)
        Me.TTL11.TabIndex = 539
        Me.TTL11.Tag = "octet3"
        '
        'TTL01
        '
        Me.TTL01.Location = New System.Drawing.Point(625, 80)
        Me.TTL01.Name = "TTL01"
        Me.TTL01.Size = New System.Drawing.Size(44, 20)
        Me.TTL01.TabIndex = 538
        Me.TTL01.TabStop = False
        Me.TTL01.Tag = "octet2"
        '
        'TTL21
        '
        Me.TTL21.Location = New System.Drawing.Point(733, 80)
        Me.TTL21.Name = "TTL21"
        Me.TTL21.Size = New System.Drawing.Size(44, 20)
        Me.TTL21.TabIndex = 542
        '
        'TextBox370
        '
        Me.TextBox370.Location = New System.Drawing.Point(571, 80)
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New System.Drawing.Size(44, 20)
        Me.TextBox370.TabIndex = 537
        Me.TextBox370.TabStop = False
        Me.TextBox370.Tag = "octet1"
        '
        'TextBox371
        '
        Me.TextBox371.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox371.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox371.Location = New System.Drawing.Point(505, 79)
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.ReadOnly = True
        Me.TextBox371.Size = New System.Drawing.Size(10, 22)
        Me.TextBox371.TabIndex = 572
        Me.TextBox371.TabStop = False
        Me.TextBox371.Tag = "Period"
        Me.TextBox371.Text = "."
        '
        'TextBox372
        '
        Me.TextBox372.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox372.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox372.Location = New System.Drawing.Point(451, 79)
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.ReadOnly = True
        Me.TextBox372.Size = New System.Drawing.Size(10, 22)
        Me.TextBox372.TabIndex = 571
        Me.TextBox372.TabStop = False
        Me.TextBox372.Tag = "Period"
        Me.TextBox372.Text = "."
        '
        'TextBox373
        '
        Me.TextBox373.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox373.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox373.Location = New System.Drawing.Point(397, 79)
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.ReadOnly = True
        Me.TextBox373.Size = New System.Drawing.Size(10, 22)
        Me.TextBox373.TabIndex = 570
        Me.TextBox373.TabStop = False
        Me.TextBox373.Tag = "Period"
        Me.TextBox373.Text = "."
        '
        'TTF11
        '
        Me.TTF11.Location = New System.Drawing.Point(461, 80)
        Me.TTF11.Name = "TTF11"
        Me.TTF11.Size = New System.Drawing.Size(44, 20)
        Me.TTF11.TabIndex = 535
        Me.TTF11.Tag = "octet3"
        '
        'TTF01
        '
        Me.TTF01.Location = New System.Drawing.Point(407, 80)
        Me.TTF01.Name = "TTF01"
        Me.TTF01.Size = New System.Drawing.Size(44, 20)
        Me.TTF01.TabIndex = 534
        Me.TTF01.TabStop = False
        Me.TTF01.Tag = "octet2"
        '
        'TTF21
        '
        Me.TTF21.Location = New System.Drawing.Point(515, 80)
        Me.TTF21.Name = "TTF21"
        Me.TTF21.Size = New System.Drawing.Size(44, 20)
        Me.TTF21.TabIndex = 536
        '
        'TextBox377
        '
        Me.TextBox377.Location = New System.Drawing.Point(353, 80)
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New System.Drawing.Size(44, 20)
        Me.TextBox377.TabIndex = 531
        Me.TextBox377.TabStop = False
        Me.TextBox377.Tag = "octet1"
        '
        'TextBox378
        '
        Me.TextBox378.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox378.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox378.Location = New System.Drawing.Point(284, 79)
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.ReadOnly = True
        Me.TextBox378.Size = New System.Drawing.Size(10, 22)
        Me.TextBox378.TabIndex = 569
        Me.TextBox378.TabStop = False
        Me.TextBox378.Tag = "Period"
        Me.TextBox378.Text = "."
        '
        'TextBox379
        '
        Me.TextBox379.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox379.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox379.Location = New System.Drawing.Point(230, 79)
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.ReadOnly = True
        Me.TextBox379.Size = New System.Drawing.Size(10, 22)
        Me.TextBox379.TabIndex = 568
        Me.TextBox379.TabStop = False
        Me.TextBox379.Tag = "Period"
        Me.TextBox379.Text = "."
        '
        'TextBox380
        '
        Me.TextBox380.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox380.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox380.Location = New System.Drawing.Point(176, 79)
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.ReadOnly = True
        Me.TextBox380.Size = New System.Drawing.Size(10, 22)
        Me.TextBox380.TabIndex = 567
        Me.TextBox380.TabStop = False
        Me.TextBox380.Tag = "Period"
        Me.TextBox380.Text = "."
        '
        'TTN11
        '
        Me.TTN11.Location = New System.Drawing.Point(240, 80)
        Me.TTN11.Name = "TTN11"
        Me.TTN11.Size = New System.Drawing.Size(44, 20)
        Me.TTN11.TabIndex = 528
        Me.TTN11.Tag = "octet3"
        '
        'TTN01
        '
        Me.TTN01.Location = New System.Drawing.Point(186, 80)
        Me.TTN01.Name = "TTN01"
        Me.TTN01.Size = New System.Drawing.Size(44, 20)
        Me.TTN01.TabIndex = 527
        Me.TTN01.TabStop = False
        Me.TTN01.Tag = "octet2"
        '
        'TTN21
        '
        Me.TTN21.Location = New System.Drawing.Point(294, 80)
        Me.TTN21.Name = "TTN21"
        Me.TTN21.Size = New System.Drawing.Size(44, 20)
        Me.TTN21.TabIndex = 529
        '
        'TextBox384
        '
        Me.TextBox384.Location = New System.Drawing.Point(132, 80)
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New System.Drawing.Size(44, 20)
        Me.TextBox384.TabIndex = 526
        Me.TextBox384.TabStop = False
        Me.TextBox384.Tag = "octet1"
        '
        'TTB0
        '
        Me.TTB0.Location = New System.Drawing.Point(73, 51)
        Me.TTB0.Name = "TTB0"
        Me.TTB0.Size = New System.Drawing.Size(44, 20)
        Me.TTB0.TabIndex = 507
        '
        'TextBox386
        '
        Me.TextBox386.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox386.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox386.Location = New System.Drawing.Point(946, 50)
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.ReadOnly = True
        Me.TextBox386.Size = New System.Drawing.Size(10, 22)
        Me.TextBox386.TabIndex = 553
        Me.TextBox386.TabStop = False
        Me.TextBox386.Tag = "Period"
        Me.TextBox386.Text = "."
        '
        'TextBox387
        '
        Me.TextBox387.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox387.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox387.Location = New System.Drawing.Point(892, 50)
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.ReadOnly = True
        Me.TextBox387.Size = New System.Drawing.Size(10, 22)
        Me.TextBox387.TabIndex = 552
        Me.TextBox387.TabStop = False
        Me.TextBox387.Tag = "Period"
        Me.TextBox387.Text = "."
        '
        'TextBox388
        '
        Me.TextBox388.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox388.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox388.Location = New System.Drawing.Point(838, 50)
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.ReadOnly = True
        Me.TextBox388.Size = New System.Drawing.Size(10, 22)
        Me.TextBox388.TabIndex = 550
        Me.TextBox388.TabStop = False
        Me.TextBox388.Tag = "Period"
        Me.TextBox388.Text = "."
        '
        'TTB10
        '
        Me.TTB10.Location = New System.Drawing.Point(902, 51)
        Me.TTB10.Name = "TTB10"
        Me.TTB10.Size = New System.Drawing.Size(44, 20)
        Me.TTB10.TabIndex = 521
        Me.TTB10.Tag = "octet3"
        '
        'TTB00
        '
        Me.TTB00.Location = New System.Drawing.Point(848, 51)
        Me.TTB00.Name = "TTB00"
        Me.TTB00.Size = New System.Drawing.Size(44, 20)
        Me.TTB00.TabIndex = 520
        Me.TTB00.TabStop = False
        Me.TTB00.Tag = "octet2"
        '
        'TTB20
        '
        Me.TTB20.Location = New System.Drawing.Point(956, 51)
        Me.TTB20.Name = "TTB20"
        Me.TTB20.Size = New System.Drawing.Size(44, 20)
        Me.TTB20.TabIndex = 522
        '
        'TextBox392
        '
        Me.TextBox392.Location = New System.Drawing.Point(794, 51)
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New System.Drawing.Size(44, 20)
        Me.TextBox392.TabIndex = 519
        Me.TextBox392.TabStop = False
        Me.TextBox392.Tag = "octet1"
        '
        'TextBox393
        '
        Me.TextBox393.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox393.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox393.Location = New System.Drawing.Point(723, 50)
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.ReadOnly = True
        Me.TextBox393.Size = New System.Drawing.Size(10, 22)
        Me.TextBox393.TabIndex = 544
        Me.TextBox393.TabStop = False
        Me.TextBox393.Tag = "Period"
        Me.TextBox393.Text = "."
        '
        'TextBox394
        '
        Me.TextBox394.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox394.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox394.Location = New System.Drawing.Point(669, 50)
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.ReadOnly = True
        Me.TextBox394.Size = New System.Drawing.Size(10, 22)
        Me.TextBox394.TabIndex = 541
        Me.TextBox394.TabStop = False
        Me.TextBox394.Tag = "Period"
        Me.TextBox394.Text = "."
        '
        'TextBox395
        '
        Me.TextBox395.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox395.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox395.Location = New System.Drawing.Point(615, 50)
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.ReadOnly = True
        Me.TextBox395.Size = New System.Drawing.Size(10, 22)
        Me.TextBox395.TabIndex = 540
        Me.TextBox395.TabStop = False
        Me.TextBox395.Tag = "Period"
        Me.TextBox395.Text = "."
        '
        'TTL10
        '
        Me.TTL10.Location = New System.Drawing.Point(679, 51)
        Me.TTL10.Name = "TTL10"
        Me.TTL10.Size = New System.Drawing.Size(44, 20)
        Me.TTL10.TabIndex = 517
        Me.TTL10.Tag = "octet3"
        '
        'TTL00
        '
        Me.TTL00.Location = New System.Drawing.Point(625, 51)
        Me.TTL00.Name = "TTL00"
        Me.TTL00.Size = New System.Drawing.Size(44, 20)
        Me.TTL00.TabIndex = 516
        Me.TTL00.TabStop = False
        Me.TTL00.Tag = "octet2"
        '
        'TTL20
        '
        Me.TTL20.Location = New System.Drawing.Point(733, 51)
        Me.TTL20.Name = "TTL20"
        Me.TTL20.Size = New System.Drawing.Size(44, 20)
        Me.TTL20.TabIndex = 518
        '
        'TextBox399
        '
        Me.TextBox399.Location = New System.Drawing.Point(571, 51)
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New System.Drawing.Size(44, 20)
        Me.TextBox399.TabIndex = 515
        Me.TextBox399.TabStop = False
        Me.TextBox399.Tag = "octet1"
        '
        'TextBox400
        '
        Me.TextBox400.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox400.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox400.Location = New System.Drawing.Point(505, 50)
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.ReadOnly = True
        Me.TextBox400.Size = New System.Drawing.Size(10, 22)
        Me.TextBox400.TabIndex = 533
        Me.TextBox400.TabStop = False
        Me.TextBox400.Tag = "Period"
        Me.TextBox400.Text = "."
        '
        'TextBox401
        '
        Me.TextBox401.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox401.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox401.Location = New System.Drawing.Point(451, 50)
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.ReadOnly = True
        Me.TextBox401.Size = New System.Drawing.Size(10, 22)
        Me.TextBox401.TabIndex = 532
        Me.TextBox401.TabStop = False
        Me.TextBox401.Tag = "Period"
        Me.TextBox401.Text = "."
        '
        'TextBox402
        '
        Me.TextBox402.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox402.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox402.Location = New System.Drawing.Point(397, 50)
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.ReadOnly = True
        Me.TextBox402.Size = New System.Drawing.Size(10, 22)
        Me.TextBox402.TabIndex = 530
        Me.TextBox402.TabStop = False
        Me.TextBox402.Tag = "Period"
        Me.TextBox402.Text = "."
        '
        'TTF10
        '
        Me.TTF10.Location = New System.Drawing.Point(461, 51)
        Me.TTF10.Name = "TTF10"
        Me.TTF10.Size = New System.Drawing.Size(44, 20)
        Me.TTF10.TabIndex = 513
        Me.TTF10.Tag = "octet3"
        '
        'TTF00
        '
        Me.TTF00.Location = New System.Drawing.Point(407, 51)
        Me.TTF00.Name = "TTF00"
        Me.TTF00.Size = New System.Drawing.Size(44, 20)
        Me.TTF00.TabIndex = 512
        Me.TTF00.TabStop = False
        Me.TTF00.Tag = "octet2"
        '
        'TTF20
        '
        Me.TTF20.Location = New System.Drawing.Point(515, 51)
        Me.TTF20.Name = "TTF20"
        Me.TTF20.Size = New System.Drawing.Size(44, 20)
        Me.TTF20.TabIndex = 514
        '
        'TextBox406
        '
        Me.TextBox406.Location = New System.Drawing.Point(353, 51)
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New System.Drawing.Size(44, 20)
        Me.TextBox406.TabIndex = 511
        Me.TextBox406.TabStop = False
        Me.TextBox406.Tag = "octet1"
        '
        'TextBox407
        '
        Me.TextBox407.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox407.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox407.Location = New System.Drawing.Point(284, 50)
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.ReadOnly = True
        Me.TextBox407.Size = New System.Drawing.Size(10, 22)
        Me.TextBox407.TabIndex = 525
        Me.TextBox407.TabStop = False
        Me.TextBox407.Tag = "Period"
        Me.TextBox407.Text = "."
        '
        'TextBox408
        '
        Me.TextBox408.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox408.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox408.Location = New System.Drawing.Point(230, 50)
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.ReadOnly = True
        Me.TextBox408.Size = New System.Drawing.Size(10, 22)
        Me.TextBox408.TabIndex = 524
        Me.TextBox408.TabStop = False
        Me.TextBox408.Tag = "Period"
        Me.TextBox408.Text = "."
        '
        'TextBox409
        '
        Me.TextBox409.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox409.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox409.Location = New System.Drawing.Point(176, 50)
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.ReadOnly = True
        Me.TextBox409.Size = New System.Drawing.Size(10, 22)
        Me.TextBox409.TabIndex = 523
        Me.TextBox409.TabStop = False
        Me.TextBox409.Tag = "Period"
        Me.TextBox409.Text = "."
        '
        'TTN10
        '
        Me.TTN10.Location = New System.Drawing.Point(240, 51)
        Me.TTN10.Name = "TTN10"
        Me.TTN10.Size = New System.Drawing.Size(44, 20)
        Me.TTN10.TabIndex = 510
        Me.TTN10.Tag = "octet3"
        '
        'TTN00
        '
        Me.TTN00.Location = New System.Drawing.Point(186, 51)
        Me.TTN00.Name = "TTN00"
        Me.TTN00.Size = New System.Drawing.Size(44, 20)
        Me.TTN00.TabIndex = 509
        Me.TTN00.TabStop = False
        Me.TTN00.Tag = "octet2"
        '
        'TextBox412
        '
        Me.TextBox412.Location = New System.Drawing.Point(132, 51)
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New System.Drawing.Size(44, 20)
        Me.TextBox412.TabIndex = 508
        Me.TextBox412.TabStop = False
        Me.TextBox412.Tag = "octet1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TTB2)
        Me.GroupBox4.Controls.Add(Me.TTB1)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.box4Label2)
        Me.GroupBox4.Controls.Add(Me.TextBox268)
        Me.GroupBox4.Controls.Add(Me.box4Label1)
        Me.GroupBox4.Controls.Add(Me.U200)
        Me.GroupBox4.Controls.Add(Me.box4Label0)
        Me.GroupBox4.Controls.Add(Me.TextBox269)
        Me.GroupBox4.Controls.Add(Me.TTSF2)
        Me.GroupBox4.Controls.Add(Me.TextBox303)
        Me.GroupBox4.Controls.Add(Me.TTSF1)
        Me.GroupBox4.Controls.Add(Me.TextBox270)
        Me.GroupBox4.Controls.Add(Me.TTSF0)
        Me.GroupBox4.Controls.Add(Me.TextBox307)
        Me.GroupBox4.Controls.Add(Me.U201)
        Me.GroupBox4.Controls.Add(Me.TextBox308)
        Me.GroupBox4.Controls.Add(Me.U214)
        Me.GroupBox4.Controls.Add(Me.TextBox309)
        Me.GroupBox4.Controls.Add(Me.U202)
        Me.GroupBox4.Controls.Add(Me.TTS12)
        Me.GroupBox4.Controls.Add(Me.U213)
        Me.GroupBox4.Controls.Add(Me.TTS02)
        Me.GroupBox4.Controls.Add(Me.TextBox300)
        Me.GroupBox4.Controls.Add(Me.TTS22)
        Me.GroupBox4.Controls.Add(Me.U215)
        Me.GroupBox4.Controls.Add(Me.TextBox313)
        Me.GroupBox4.Controls.Add(Me.TextBox299)
        Me.GroupBox4.Controls.Add(Me.TextBox314)
        Me.GroupBox4.Controls.Add(Me.TextBox274)
        Me.GroupBox4.Controls.Add(Me.TextBox315)
        Me.GroupBox4.Controls.Add(Me.TextBox298)
        Me.GroupBox4.Controls.Add(Me.TextBox316)
        Me.GroupBox4.Controls.Add(Me.U203)
        Me.GroupBox4.Controls.Add(Me.TTS11)
        Me.GroupBox4.Controls.Add(Me.TextBox297)
        Me.GroupBox4.Controls.Add(Me.TTS01)
        Me.GroupBox4.Controls.Add(Me.U206)
        Me.GroupBox4.Controls.Add(Me.TTS21)
        Me.GroupBox4.Controls.Add(Me.TextBox277)
        Me.GroupBox4.Controls.Add(Me.TextBox320)
        Me.GroupBox4.Controls.Add(Me.U204)
        Me.GroupBox4.Controls.Add(Me.TextBox321)
        Me.GroupBox4.Controls.Add(Me.TextBox278)
        Me.GroupBox4.Controls.Add(Me.TextBox322)
        Me.GroupBox4.Controls.Add(Me.U205)
        Me.GroupBox4.Controls.Add(Me.TextBox323)
        Me.GroupBox4.Controls.Add(Me.TextBox279)
        Me.GroupBox4.Controls.Add(Me.TTS10)
        Me.GroupBox4.Controls.Add(Me.TextBox293)
        Me.GroupBox4.Controls.Add(Me.TTS00)
        Me.GroupBox4.Controls.Add(Me.U211)
        Me.GroupBox4.Controls.Add(Me.TTS20)
        Me.GroupBox4.Controls.Add(Me.TextBox292)
        Me.GroupBox4.Controls.Add(Me.TextBox327)
        Me.GroupBox4.Controls.Add(Me.U210)
        Me.GroupBox4.Controls.Add(Me.TTN20)
        Me.GroupBox4.Controls.Add(Me.TextBox291)
        Me.GroupBox4.Controls.Add(Me.TextBox329)
        Me.GroupBox4.Controls.Add(Me.U212)
        Me.GroupBox4.Controls.Add(Me.TextBox330)
        Me.GroupBox4.Controls.Add(Me.TextBox290)
        Me.GroupBox4.Controls.Add(Me.TextBox331)
        Me.GroupBox4.Controls.Add(Me.TextBox283)
        Me.GroupBox4.Controls.Add(Me.TTB12)
        Me.GroupBox4.Controls.Add(Me.U209)
        Me.GroupBox4.Controls.Add(Me.TTB02)
        Me.GroupBox4.Controls.Add(Me.TextBox284)
        Me.GroupBox4.Controls.Add(Me.TTB22)
        Me.GroupBox4.Controls.Add(Me.U207)
        Me.GroupBox4.Controls.Add(Me.TextBox335)
        Me.GroupBox4.Controls.Add(Me.TextBox285)
        Me.GroupBox4.Controls.Add(Me.TextBox336)
        Me.GroupBox4.Controls.Add(Me.U208)
        Me.GroupBox4.Controls.Add(Me.TextBox337)
        Me.GroupBox4.Controls.Add(Me.TextBox286)
        Me.GroupBox4.Controls.Add(Me.TextBox338)
        Me.GroupBox4.Controls.Add(Me.TextBox412)
        Me.GroupBox4.Controls.Add(Me.TTL12)
        Me.GroupBox4.Controls.Add(Me.TTN00)
        Me.GroupBox4.Controls.Add(Me.TTL02)
        Me.GroupBox4.Controls.Add(Me.TTN10)
        Me.GroupBox4.Controls.Add(Me.TTL22)
        Me.GroupBox4.Controls.Add(Me.TextBox409)
        Me.GroupBox4.Controls.Add(Me.TextBox342)
        Me.GroupBox4.Controls.Add(Me.TextBox408)
        Me.GroupBox4.Controls.Add(Me.TextBox343)
        Me.GroupBox4.Controls.Add(Me.TextBox407)
        Me.GroupBox4.Controls.Add(Me.TextBox344)
        Me.GroupBox4.Controls.Add(Me.TextBox406)
        Me.GroupBox4.Controls.Add(Me.TextBox345)
        Me.GroupBox4.Controls.Add(Me.TTF20)
        Me.GroupBox4.Controls.Add(Me.TTF12)
        Me.GroupBox4.Controls.Add(Me.TTF00)
        Me.GroupBox4.Controls.Add(Me.TTF02)
        Me.GroupBox4.Controls.Add(Me.TTF10)
        Me.GroupBox4.Controls.Add(Me.TTF22)
        Me.GroupBox4.Controls.Add(Me.TextBox402)
        Me.GroupBox4.Controls.Add(Me.TextBox349)
        Me.GroupBox4.Controls.Add(Me.TextBox401)
        Me.GroupBox4.Controls.Add(Me.TextBox350)
        Me.GroupBox4.Controls.Add(Me.TextBox400)
        Me.GroupBox4.Controls.Add(Me.TextBox351)
        Me.GroupBox4.Controls.Add(Me.TextBox399)
        Me.GroupBox4.Controls.Add(Me.TextBox352)
        Me.GroupBox4.Controls.Add(Me.TTL20)
        Me.GroupBox4.Controls.Add(Me.TTN12)
        Me.GroupBox4.Controls.Add(Me.TTL00)
        Me.GroupBox4.Controls.Add(Me.TTN02)
        Me.GroupBox4.Controls.Add(Me.TTL10)
        Me.GroupBox4.Controls.Add(Me.TTN22)
        Me.GroupBox4.Controls.Add(Me.TextBox395)
        Me.GroupBox4.Controls.Add(Me.TextBox356)
        Me.GroupBox4.Controls.Add(Me.TextBox394)
        Me.GroupBox4.Controls.Add(Me.TextBox357)
        Me.GroupBox4.Controls.Add(Me.TextBox393)
        Me.GroupBox4.Controls.Add(Me.TextBox358)
        Me.GroupBox4.Controls.Add(Me.TextBox392)
        Me.GroupBox4.Controls.Add(Me.TextBox359)
        Me.GroupBox4.Controls.Add(Me.TTB20)
        Me.GroupBox4.Controls.Add(Me.TTB11)
        Me.GroupBox4.Controls.Add(Me.TTB00)
        Me.GroupBox4.Controls.Add(Me.TTB01)
        Me.GroupBox4.Controls.Add(Me.TTB10)
        Me.GroupBox4.Controls.Add(Me.TTB21)
        Me.GroupBox4.Controls.Add(Me.TextBox388)
        Me.GroupBox4.Controls.Add(Me.TextBox363)
        Me.GroupBox4.Controls.Add(Me.TextBox387)
        Me.GroupBox4.Controls.Add(Me.TextBox364)
        Me.GroupBox4.Controls.Add(Me.TextBox386)
        Me.GroupBox4.Controls.Add(Me.TextBox365)
        Me.GroupBox4.Controls.Add(Me.TTB0)
        Me.GroupBox4.Controls.Add(Me.TextBox366)
        Me.GroupBox4.Controls.Add(Me.TextBox384)
        Me.GroupBox4.Controls.Add(Me.TTL11)
        Me.GroupBox4.Controls.Add(Me.TTN21)
        Me.GroupBox4.Controls.Add(Me.TTL01)
        Me.GroupBox4.Controls.Add(Me.TTN01)
        Me.GroupBox4.Controls.Add(Me.TTL21)
        Me.GroupBox4.Controls.Add(Me.TTN11)
        Me.GroupBox4.Controls.Add(Me.TextBox370)
        Me.GroupBox4.Controls.Add(Me.TextBox380)
        Me.GroupBox4.Controls.Add(Me.TextBox371)
        Me.GroupBox4.Controls.Add(Me.TextBox379)
        Me.GroupBox4.Controls.Add(Me.TextBox372)
        Me.GroupBox4.Controls.Add(Me.TextBox378)
        Me.GroupBox4.Controls.Add(Me.TextBox373)
        Me.GroupBox4.Controls.Add(Me.TextBox377)
        Me.GroupBox4.Controls.Add(Me.TTF11)
        Me.GroupBox4.Controls.Add(Me.TTF21)
        Me.GroupBox4.Controls.Add(Me.TTF01)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 687)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1308, 142)
        Me.GroupBox4.TabIndex = 655
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Branch ..."
        '
        'TTB2
        '
        Me.TTB2.Location = New System.Drawing.Point(73, 109)
        Me.TTB2.Name = "TTB2"
        Me.TTB2.Size = New System.Drawing.Size(44, 20)
        Me.TTB2.TabIndex = 660
        '
        'TTB1
        '
        Me.TTB1.Location = New System.Drawing.Point(73, 79)
        Me.TTB1.Name = "TTB1"
        Me.TTB1.Size = New System.Drawing.Size(44, 20)
        Me.TTB1.TabIndex = 659
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 13)
        Me.Label28.TabIndex = 658
        Me.Label28.Text = "Using:"
        '
        'STB2
        '
        Me.STB2.Location = New System.Drawing.Point(73, 119)
        Me.STB2.Name = "STB2"
        Me.STB2.Size = New System.Drawing.Size(44, 20)
        Me.STB2.TabIndex = 808
        '
        'TextBox220
        '
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220.Location = New System.Drawing.Point(1168, 18)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.ReadOnly = True
        Me.TextBox220.Size = New System.Drawing.Size(10, 22)
        Me.TextBox220.TabIndex = 805
        Me.TextBox220.TabStop = False
        Me.TextBox220.Tag = "Period"
        Me.TextBox220.Text = "."
        '
        'STB1
        '
        Me.STB1.Location = New System.Drawing.Point(73, 91)
        Me.STB1.Name = "STB1"
        Me.STB1.Size = New System.Drawing.Size(44, 20)
        Me.STB1.TabIndex = 807
        '
        'TextBox221
        '
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox221.Location = New System.Drawing.Point(1114, 18)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.ReadOnly = True
        Me.TextBox221.Size = New System.Drawing.Size(10, 22)
        Me.TextBox221.TabIndex = 804
        Me.TextBox221.TabStop = False
        Me.TextBox221.Tag = "Period"
        Me.TextBox221.Text = "."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 13)
        Me.Label27.TabIndex = 806
        Me.Label27.Text = "Using:"
        '
        'TextBox226
        '
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox226.Location = New System.Drawing.Point(1060, 18)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.ReadOnly = True
        Me.TextBox226.Size = New System.Drawing.Size(10, 22)
        Me.TextBox226.TabIndex = 803
        Me.TextBox226.TabStop = False
        Me.TextBox226.Tag = "Period"
        Me.TextBox226.Text = "."
        '
        'STN11
        '
        Me.STN11.Location = New System.Drawing.Point(240, 91)
        Me.STN11.Name = "STN11"
        Me.STN11.Size = New System.Drawing.Size(44, 20)
        Me.STN11.TabIndex = 679
        Me.STN11.Tag = "octet3"
        '
        'U114
        '
        Me.U114.Location = New System.Drawing.Point(1124, 19)
        Me.U114.Name = "U114"
        Me.U114.Size = New System.Drawing.Size(44, 20)
        Me.U114.TabIndex = 801
        Me.U114.Tag = "subOctet3"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(132, 62)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(44, 20)
        Me.TextBox168.TabIndex = 659
        Me.TextBox168.TabStop = False
        Me.TextBox168.Tag = "octet1"
        '
        'U113
        '
        Me.U113.Location = New System.Drawing.Point(1070, 19)
        Me.U113.Name = "U113"
        Me.U113.Size = New System.Drawing.Size(44, 20)
        Me.U113.TabIndex = 800
        Me.U113.TabStop = False
        Me.U113.Tag = "subOctet2"
        '
        'STN00
        '
        Me.STN00.Location = New System.Drawing.Point(186, 62)
        Me.STN00.Name = "STN00"
        Me.STN00.Size = New System.Drawing.Size(44, 20)
        Me.STN00.TabIndex = 660
        Me.STN00.TabStop = False
        Me.STN00.Tag = "octet2"
        '
        'U115
        '
        Me.U115.Location = New System.Drawing.Point(1178, 19)
        Me.U115.Name = "U115"
        Me.U115.Size = New System.Drawing.Size(44, 20)
        Me.U115.TabIndex = 802
        '
        'STN10
        '
        Me.STN10.Location = New System.Drawing.Point(240, 62)
        Me.STN10.Name = "STN10"
        Me.STN10.Size = New System.Drawing.Size(44, 20)
        Me.STN10.TabIndex = 661
        Me.STN10.Tag = "octet3"
        '
        'TextBox238
        '
        Me.TextBox238.Location = New System.Drawing.Point(1016, 19)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(44, 20)
        Me.TextBox238.TabIndex = 799
        Me.TextBox238.TabStop = False
        Me.TextBox238.Tag = "subOctet1"
        '
        'TextBox161
        '
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(176, 61)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(10, 22)
        Me.TextBox161.TabIndex = 674
        Me.TextBox161.TabStop = False
        Me.TextBox161.Tag = "Period"
        Me.TextBox161.Text = "."
        '
        'U103
        '
        Me.U103.Location = New System.Drawing.Point(294, 21)
        Me.U103.Name = "U103"
        Me.U103.Size = New System.Drawing.Size(44, 20)
        Me.U103.TabIndex = 798
        '
        'TextBox160
        '
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.Location = New System.Drawing.Point(230, 61)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(10, 22)
        Me.TextBox160.TabIndex = 675
        Me.TextBox160.TabStop = False
        Me.TextBox160.Tag = "Period"
        Me.TextBox160.Text = "."
        '
        'U100
        '
        Me.U100.Location = New System.Drawing.Point(73, 20)
        Me.U100.Name = "U100"
        Me.U100.Size = New System.Drawing.Size(44, 20)
        Me.U100.TabIndex = 770
        '
        'TextBox156
        '
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(284, 61)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(10, 22)
        Me.TextBox156.TabIndex = 676
        Me.TextBox156.TabStop = False
        Me.TextBox156.Tag = "Period"
        Me.TextBox156.Text = "."
        '
        'TextBox241
        '
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox241.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox241.Location = New System.Drawing.Point(946, 19)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.ReadOnly = True
        Me.TextBox241.Size = New System.Drawing.Size(10, 22)
        Me.TextBox241.TabIndex = 797
        Me.TextBox241.TabStop = False
        Me.TextBox241.Tag = "Period"
        Me.TextBox241.Text = "."
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(353, 62)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(44, 20)
        Me.TextBox155.TabIndex = 662
        Me.TextBox155.TabStop = False
        Me.TextBox155.Tag = "octet1"
        '
        'TextBox242
        '
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox242.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox242.Location = New System.Drawing.Point(892, 19)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.ReadOnly = True
        Me.TextBox242.Size = New System.Drawing.Size(10, 22)
        Me.TextBox242.TabIndex = 796
        Me.TextBox242.TabStop = False
        Me.TextBox242.Tag = "Period"
        Me.TextBox242.Text = "."
        '
        'STF20
        '
        Me.STF20.Location = New System.Drawing.Point(515, 62)
        Me.STF20.Name = "STF20"
        Me.STF20.Size = New System.Drawing.Size(44, 20)
        Me.STF20.TabIndex = 665
        '
        'TextBox243
        '
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox243.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox243.Location = New System.Drawing.Point(838, 19)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.ReadOnly = True
        Me.TextBox243.Size = New System.Drawing.Size(10, 22)
        Me.TextBox243.TabIndex = 795
        Me.TextBox243.TabStop = False
        Me.TextBox243.Tag = "Period"
        Me.TextBox243.Text = "."
        '
        'STF00
        '
        Me.STF00.Location = New System.Drawing.Point(407, 62)
        Me.STF00.Name = "STF00"
        Me.STF00.Size = New System.Drawing.Size(44, 20)
        Me.STF00.TabIndex = 663
        Me.STF00.TabStop = False
        Me.STF00.Tag = "octet2"
        '
        'U111
        '
        Me.U111.Location = New System.Drawing.Point(902, 20)
        Me.U111.Name = "U111"
        Me.U111.Size = New System.Drawing.Size(44, 20)
        Me.U111.TabIndex = 784
        Me.U111.Tag = "octet3"
        '
        'STF10
        '
        Me.STF10.Location = New System.Drawing.Point(461, 62)
        Me.STF10.Name = "STF10"
        Me.STF10.Size = New System.Drawing.Size(44, 20)
        Me.STF10.TabIndex = 664
        Me.STF10.Tag = "octet3"
        '
        'U110
        '
        Me.U110.Location = New System.Drawing.Point(848, 20)
        Me.U110.Name = "U110"
        Me.U110.Size = New System.Drawing.Size(44, 20)
        Me.U110.TabIndex = 783
        Me.U110.TabStop = False
        Me.U110.Tag = "octet2"
        '
        'TextBox151
        '
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.Location = New System.Drawing.Point(397, 61)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Size = New System.Drawing.Size(10, 22)
        Me.TextBox151.TabIndex = 681
        Me.TextBox151.TabStop = False
        Me.TextBox151.Tag = "Period"
        Me.TextBox151.Text = "."
        '
        'U112
        '
        Me.U112.Location = New System.Drawing.Point(956, 20)
        Me.U112.Name = "U112"
        Me.U112.Size = New System.Drawing.Size(44, 20)
        Me.U112.TabIndex = 785
        '
        'TextBox150
        '
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.Location = New System.Drawing.Point(451, 61)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(10, 22)
        Me.TextBox150.TabIndex = 683
        Me.TextBox150.TabStop = False
        Me.TextBox150.Tag = "Period"
        Me.TextBox150.Text = "."
        '
        'TextBox247
        '
        Me.TextBox247.Location = New System.Drawing.Point(794, 20)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(44, 20)
        Me.TextBox247.TabIndex = 782
        Me.TextBox247.TabStop = False
        Me.TextBox247.Tag = "octet1"
        '
        'TextBox145
        '
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(505, 61)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(10, 22)
        Me.TextBox145.TabIndex = 684
        Me.TextBox145.TabStop = False
        Me.TextBox145.Tag = "Period"
        Me.TextBox145.Text = "."
        '
        'TextBox248
        '
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox248.Location = New System.Drawing.Point(723, 19)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.ReadOnly = True
        Me.TextBox248.Size = New System.Drawing.Size(10, 22)
        Me.TextBox248.TabIndex = 794
        Me.TextBox248.TabStop = False
        Me.TextBox248.Tag = "Period"
        Me.TextBox248.Text = "."
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(571, 62)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(44, 20)
        Me.TextBox140.TabIndex = 666
        Me.TextBox140.TabStop = False
        Me.TextBox140.Tag = "octet1"
        '
        'TextBox249
        '
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox249.Location = New System.Drawing.Point(669, 19)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.ReadOnly = True
        Me.TextBox249.Size = New System.Drawing.Size(10, 22)
        Me.TextBox249.TabIndex = 793
        Me.TextBox249.TabStop = False
        Me.TextBox249.Tag = "Period"
        Me.TextBox249.Text = "."
        '
        'STL20
        '
        Me.STL20.Location = New System.Drawing.Point(733, 62)
        Me.STL20.Name = "STL20"
        Me.STL20.Size = New System.Drawing.Size(44, 20)
        Me.STL20.TabIndex = 669
        '
        'TextBox250
        '
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250.Location = New System.Drawing.Point(615, 19)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.ReadOnly = True
        Me.TextBox250.Size = New System.Drawing.Size(10, 22)
        Me.TextBox250.TabIndex = 792
        Me.TextBox250.TabStop = False
        Me.TextBox250.Tag = "Period"
        Me.TextBox250.Text = "."
        '
        'STL00
        '
        Me.STL00.Location = New System.Drawing.Point(625, 62)
        Me.STL00.Name = "STL00"
        Me.STL00.Size = New System.Drawing.Size(44, 20)
        Me.STL00.TabIndex = 667
        Me.STL00.TabStop = False
        Me.STL00.Tag = "octet2"
        '
        'U108
        '
        Me.U108.Location = New System.Drawing.Point(679, 20)
        Me.U108.Name = "U108"

    End Sub

End Class
