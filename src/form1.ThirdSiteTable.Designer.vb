Partial Public Class form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TextBox467
        '
        Me.TextBox467.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox467.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox467.Location = New System.Drawing.Point(893, 60)
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.ReadOnly = True
        Me.TextBox467.Size = New System.Drawing.Size(10, 22)
        Me.TextBox467.TabIndex = 855
        Me.TextBox467.TabStop = False
        Me.TextBox467.Tag = "Period"
        Me.TextBox467.Text = "."
        '
        'FTS12
        '
        Me.FTS12.Location = New System.Drawing.Point(1125, 120)
        Me.FTS12.Name = "FTS12"
        Me.FTS12.Size = New System.Drawing.Size(44, 20)
        Me.FTS12.TabIndex = 911
        Me.FTS12.Tag = "subOctet3"
        '
        'U098
        '
        Me.U098.Location = New System.Drawing.Point(354, 19)
        Me.U098.Name = "U098"
        Me.U098.Size = New System.Drawing.Size(44, 20)
        Me.U098.TabIndex = 926
        Me.U098.TabStop = False
        Me.U098.Tag = "octet1"
        '
        'TextBox496
        '
        Me.TextBox496.Location = New System.Drawing.Point(572, 90)
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.Size = New System.Drawing.Size(44, 20)
        Me.TextBox496.TabIndex = 840
        Me.TextBox496.TabStop = False
        Me.TextBox496.Tag = "octet1"
        '
        'TextBox469
        '
        Me.TextBox469.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox469.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox469.Location = New System.Drawing.Point(947, 60)
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.ReadOnly = True
        Me.TextBox469.Size = New System.Drawing.Size(10, 22)
        Me.TextBox469.TabIndex = 856
        Me.TextBox469.TabStop = False
        Me.TextBox469.Tag = "Period"
        Me.TextBox469.Text = "."
        '
        'TextBox495
        '
        Me.TextBox495.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox495.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox495.Location = New System.Drawing.Point(1061, 119)
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.ReadOnly = True
        Me.TextBox495.Size = New System.Drawing.Size(10, 22)
        Me.TextBox495.TabIndex = 913
        Me.TextBox495.TabStop = False
        Me.TextBox495.Tag = "Period"
        Me.TextBox495.Text = "."
        '
        'TextBox470
        '
        Me.TextBox470.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox470.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox470.Location = New System.Drawing.Point(285, 18)
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.ReadOnly = True
        Me.TextBox470.Size = New System.Drawing.Size(10, 22)
        Me.TextBox470.TabIndex = 940
        Me.TextBox470.TabStop = False
        Me.TextBox470.Tag = "Period"
        Me.TextBox470.Text = "."
        '
        'TextBox494
        '
        Me.TextBox494.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox494.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox494.Location = New System.Drawing.Point(506, 89)
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.ReadOnly = True
        Me.TextBox494.Size = New System.Drawing.Size(10, 22)
        Me.TextBox494.TabIndex = 875
        Me.TextBox494.TabStop = False
        Me.TextBox494.Tag = "Period"
        Me.TextBox494.Text = "."
        '
        'FTB0
        '
        Me.FTB0.Location = New System.Drawing.Point(74, 61)
        Me.FTB0.Name = "FTB0"
        Me.FTB0.Size = New System.Drawing.Size(44, 20)
        Me.FTB0.TabIndex = 810
        '
        'TextBox493
        '
        Me.TextBox493.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox493.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox493.Location = New System.Drawing.Point(1115, 119)
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.ReadOnly = True
        Me.TextBox493.Size = New System.Drawing.Size(10, 22)
        Me.TextBox493.TabIndex = 914
        Me.TextBox493.TabStop = False
        Me.TextBox493.Tag = "Period"
        Me.TextBox493.Text = "."
        '
        'TextBox472
        '
        Me.TextBox472.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox472.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox472.Location = New System.Drawing.Point(231, 18)
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.ReadOnly = True
        Me.TextBox472.Size = New System.Drawing.Size(10, 22)
        Me.TextBox472.TabIndex = 939
        Me.TextBox472.TabStop = False
        Me.TextBox472.Tag = "Period"
        Me.TextBox472.Text = "."
        '
        'TextBox492
        '
        Me.TextBox492.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox492.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox492.Location = New System.Drawing.Point(452, 89)
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.ReadOnly = True
        Me.TextBox492.Size = New System.Drawing.Size(10, 22)
        Me.TextBox492.TabIndex = 874
        Me.TextBox492.TabStop = False
        Me.TextBox492.Tag = "Period"
        Me.TextBox492.Text = "."
        '
        'TextBox473
        '
        Me.TextBox473.Location = New System.Drawing.Point(133, 90)
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New System.Drawing.Size(44, 20)
        Me.TextBox473.TabIndex = 829
        Me.TextBox473.TabStop = False
        Me.TextBox473.Tag = "octet1"
        '
        'TextBox491
        '
        Me.TextBox491.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox491.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox491.Location = New System.Drawing.Point(1169, 119)
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.ReadOnly = True
        Me.TextBox491.Size = New System.Drawing.Size(10, 22)
        Me.TextBox491.TabIndex = 915
        Me.TextBox491.TabStop = False
        Me.TextBox491.Tag = "Period"
        Me.TextBox491.Text = "."
        '
        'TextBox474
        '
        Me.TextBox474.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox474.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox474.Location = New System.Drawing.Point(177, 18)
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.ReadOnly = True
        Me.TextBox474.Size = New System.Drawing.Size(10, 22)
        Me.TextBox474.TabIndex = 938
        Me.TextBox474.TabStop = False
        Me.TextBox474.Tag = "Period"
        Me.TextBox474.Text = "."
        '
        'TextBox490
        '
        Me.TextBox490.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox490.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox490.Location = New System.Drawing.Point(398, 89)
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.ReadOnly = True
        Me.TextBox490.Size = New System.Drawing.Size(10, 22)
        Me.TextBox490.TabIndex = 873
        Me.TextBox490.TabStop = False
        Me.TextBox490.Tag = "Period"
        Me.TextBox490.Text = "."
        '
        'FTN21
        '
        Me.FTN21.Location = New System.Drawing.Point(295, 90)
        Me.FTN21.Name = "FTN21"
        Me.FTN21.Size = New System.Drawing.Size(44, 20)
        Me.FTN21.TabIndex = 832
        '
        'FTSF0
        '
        Me.FTSF0.Location = New System.Drawing.Point(1244, 60)
        Me.FTSF0.Name = "FTSF0"
        Me.FTSF0.Size = New System.Drawing.Size(54, 20)
        Me.FTSF0.TabIndex = 916
        '
        'U002
        '
        Me.U002.Location = New System.Drawing.Point(241, 19)
        Me.U002.Name = "U002"
        Me.U002.Size = New System.Drawing.Size(44, 20)
        Me.U002.TabIndex = 925
        Me.U002.Tag = "octet3"
        '
        'FTF11
        '
        Me.FTF11.Location = New System.Drawing.Point(462, 90)
        Me.FTF11.Name = "FTF11"
        Me.FTF11.Size = New System.Drawing.Size(44, 20)
        Me.FTF11.TabIndex = 838
        Me.FTF11.Tag = "octet3"
        '
        'FTN02
        '
        Me.FTN02.Location = New System.Drawing.Point(187, 90)
        Me.FTN02.Name = "FTN02"
        Me.FTN02.Size = New System.Drawing.Size(44, 20)
        Me.FTN02.TabIndex = 830
        Me.FTN02.TabStop = False
        Me.FTN02.Tag = "octet2"
        '
        'FTSF1
        '
        Me.FTSF1.Location = New System.Drawing.Point(1244, 89)
        Me.FTSF1.Name = "FTSF1"
        Me.FTSF1.Size = New System.Drawing.Size(54, 20)
        Me.FTSF1.TabIndex = 917
        '
        'U001
        '
        Me.U001.Location = New System.Drawing.Point(187, 19)
        Me.U001.Name = "U001"
        Me.U001.Size = New System.Drawing.Size(44, 20)
        Me.U001.TabIndex = 924
        Me.U001.TabStop = False
        Me.U001.Tag = "octet2"
        '
        'FTF01
        '
        Me.FTF01.Location = New System.Drawing.Point(408, 90)
        Me.FTF01.Name = "FTF01"
        Me.FTF01.Size = New System.Drawing.Size(44, 20)
        Me.FTF01.TabIndex = 837
        Me.FTF01.TabStop = False
        Me.FTF01.Tag = "octet2"
        '
        'TextBox479
        '
        Me.TextBox479.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox479.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox479.Location = New System.Drawing.Point(177, 89)
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.ReadOnly = True
        Me.TextBox479.Size = New System.Drawing.Size(10, 22)
        Me.TextBox479.TabIndex = 870
        Me.TextBox479.TabStop = False
        Me.TextBox479.Tag = "Period"
        Me.TextBox479.Text = "."
        '
        'FTSF2
        '
        Me.FTSF2.Location = New System.Drawing.Point(1244, 119)
        Me.FTSF2.Name = "FTSF2"
        Me.FTSF2.Size = New System.Drawing.Size(54, 20)
        Me.FTSF2.TabIndex = 918
        '
        'U099
        '
        Me.U099.Location = New System.Drawing.Point(133, 19)
        Me.U099.Name = "U099"
        Me.U099.Size = New System.Drawing.Size(44, 20)
        Me.U099.TabIndex = 923
        Me.U099.TabStop = False
        Me.U099.Tag = "octet1"
        '
        'FTF21
        '
        Me.FTF21.Location = New System.Drawing.Point(516, 90)
        Me.FTF21.Name = "FTF21"
        Me.FTF21.Size = New System.Drawing.Size(44, 20)
        Me.FTF21.TabIndex = 839
        '
        'TextBox481
        '
        Me.TextBox481.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox481.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox481.Location = New System.Drawing.Point(231, 89)
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.ReadOnly = True
        Me.TextBox481.Size = New System.Drawing.Size(10, 22)
        Me.TextBox481.TabIndex = 871
        Me.TextBox481.TabStop = False
        Me.TextBox481.Tag = "Period"
        Me.TextBox481.Text = "."
        '
        'box2Label0
        '
        Me.box2Label0.AutoSize = True
        Me.box2Label0.Location = New System.Drawing.Point(7, 65)
        Me.box2Label0.Name = "box2Label0"
        Me.box2Label0.Size = New System.Drawing.Size(50, 13)
        Me.box2Label0.TabIndex = 919
        Me.box2Label0.Text = "Subnet 0"
        '
        'box2Label2
        '
        Me.box2Label2.AutoSize = True
        Me.box2Label2.Location = New System.Drawing.Point(7, 123)
        Me.box2Label2.Name = "box2Label2"
        Me.box2Label2.Size = New System.Drawing.Size(50, 13)
        Me.box2Label2.TabIndex = 921
        Me.box2Label2.Text = "Subnet 0"
        '
        'TextBox483
        '
        Me.TextBox483.Location = New System.Drawing.Point(354, 90)
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New System.Drawing.Size(44, 20)
        Me.TextBox483.TabIndex = 834
        Me.TextBox483.TabStop = False
        Me.TextBox483.Tag = "octet1"
        '
        'TextBox482
        '
        Me.TextBox482.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox482.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox482.Location = New System.Drawing.Point(285, 89)
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.ReadOnly = True
        Me.TextBox482.Size = New System.Drawing.Size(10, 22)
        Me.TextBox482.TabIndex = 872
        Me.TextBox482.TabStop = False
        Me.TextBox482.Tag = "Period"
        Me.TextBox482.Text = "."
        '
        'box2Label1
        '
        Me.box2Label1.AutoSize = True
        Me.box2Label1.Location = New System.Drawing.Point(7, 94)
        Me.box2Label1.Name = "box2Label1"
        Me.box2Label1.Size = New System.Drawing.Size(50, 13)
        Me.box2Label1.TabIndex = 920
        Me.box2Label1.Text = "Subnet 0"
        '
        'TextBox268
        '
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox268.Location = New System.Drawing.Point(1168, 12)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.ReadOnly = True
        Me.TextBox268.Size = New System.Drawing.Size(10, 22)
        Me.TextBox268.TabIndex = 654
        Me.TextBox268.TabStop = False
        Me.TextBox268.Tag = "Period"
        Me.TextBox268.Text = "."
        '
        'TextBox269
        '
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox269.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox269.Location = New System.Drawing.Point(1114, 12)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.ReadOnly = True
        Me.TextBox269.Size = New System.Drawing.Size(10, 22)
        Me.TextBox269.TabIndex = 653
        Me.TextBox269.TabStop = False
        Me.TextBox269.Tag = "Period"
        Me.TextBox269.Text = "."
        '
        'TextBox270
        '
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox270.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270.Location = New System.Drawing.Point(1060, 12)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.ReadOnly = True
        Me.TextBox270.Size = New System.Drawing.Size(10, 22)
        Me.TextBox270.TabIndex = 652
        Me.TextBox270.TabStop = False
        Me.TextBox270.Tag = "Period"
        Me.TextBox270.Text = "."
        '
        'U214
        '
        Me.U214.Location = New System.Drawing.Point(1124, 13)
        Me.U214.Name = "U214"
        Me.U214.Size = New System.Drawing.Size(44, 20)
        Me.U214.TabIndex = 650
        Me.U214.Tag = "subOctet3"
        '
        'U213
        '
        Me.U213.Location = New System.Drawing.Point(1070, 13)
        Me.U213.Name = "U213"
        Me.U213.Size = New System.Drawing.Size(44, 20)
        Me.U213.TabIndex = 649
        Me.U213.TabStop = False
        Me.U213.Tag = "subOctet2"
        '
        'U215
        '
        Me.U215.Location = New System.Drawing.Point(1178, 13)
        Me.U215.Name = "U215"
        Me.U215.Size = New System.Drawing.Size(44, 20)
        Me.U215.TabIndex = 651
        '
        'TextBox274
        '
        Me.TextBox274.Location = New System.Drawing.Point(1016, 13)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(44, 20)
        Me.TextBox274.TabIndex = 648
        Me.TextBox274.TabStop = False
        Me.TextBox274.Tag = "subOctet1"
        '
        'U203
        '
        Me.U203.Location = New System.Drawing.Point(294, 15)
        Me.U203.Name = "U203"
        Me.U203.Size = New System.Drawing.Size(44, 20)
        Me.U203.TabIndex = 647
        '
        'U200
        '
        Me.U200.Location = New System.Drawing.Point(73, 14)
        Me.U200.Name = "U200"
        Me.U200.Size = New System.Drawing.Size(44, 20)
        Me.U200.TabIndex = 619
        '
        'TextBox277
        '
        Me.TextBox277.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox277.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox277.Location = New System.Drawing.Point(946, 13)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.ReadOnly = True
        Me.TextBox277.Size = New System.Drawing.Size(10, 22)
        Me.TextBox277.TabIndex = 646
        Me.TextBox277.TabStop = False
        Me.TextBox277.Tag = "Period"
        Me.TextBox277.Text = "."
        '
        'TextBox278
        '
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox278.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox278.Location = New System.Drawing.Point(892, 13)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.ReadOnly = True
        Me.TextBox278.Size = New System.Drawing.Size(10, 22)
        Me.TextBox278.TabIndex = 645
        Me.TextBox278.TabStop = False
        Me.TextBox278.Tag = "Period"
        Me.TextBox278.Text = "."
        '
        'TextBox279
        '
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox279.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox279.Location = New System.Drawing.Point(838, 13)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.ReadOnly = True
        Me.TextBox279.Size = New System.Drawing.Size(10, 22)
        Me.TextBox279.TabIndex = 644
        Me.TextBox279.TabStop = False
        Me.TextBox279.Tag = "Period"
        Me.TextBox279.Text = "."
        '
        'U211
        '
        Me.U211.Location = New System.Drawing.Point(902, 14)
        Me.U211.Name = "U211"
        Me.U211.Size = New System.Drawing.Size(44, 20)
        Me.U211.TabIndex = 633
        Me.U211.Tag = "octet3"
        '
        'U210
        '
        Me.U210.Location = New System.Drawing.Point(848, 14)
        Me.U210.Name = "U210"
        Me.U210.Size = New System.Drawing.Size(44, 20)
        Me.U210.TabIndex = 632
        Me.U210.TabStop = False
        Me.U210.Tag = "octet2"
        '
        'U212
        '
        Me.U212.Location = New System.Drawing.Point(956, 14)
        Me.U212.Name = "U212"
        Me.U212.Size = New System.Drawing.Size(44, 20)
        Me.U212.TabIndex = 634
        '
        'TextBox283
        '
        Me.TextBox283.Location = New System.Drawing.Point(794, 14)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(44, 20)
        Me.TextBox283.TabIndex = 631
        Me.TextBox283.TabStop = False
        Me.TextBox283.Tag = "octet1"
        '
        'TextBox284
        '
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox284.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox284.Location = New System.Drawing.Point(723, 13)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.ReadOnly = True
        Me.TextBox284.Size = New System.Drawing.Size(10, 22)
        Me.TextBox284.TabIndex = 643
        Me.TextBox284.TabStop = False
        Me.TextBox284.Tag = "Period"
        Me.TextBox284.Text = "."
        '
        'TextBox285
        '
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox285.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox285.Location = New System.Drawing.Point(669, 13)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.ReadOnly = True
        Me.TextBox285.Size = New System.Drawing.Size(10, 22)
        Me.TextBox285.TabIndex = 642
        Me.TextBox285.TabStop = False
        Me.TextBox285.Tag = "Period"
        Me.TextBox285.Text = "."
        '
        'TextBox286
        '
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox286.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox286.Location = New System.Drawing.Point(615, 13)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.ReadOnly = True
        Me.TextBox286.Size = New System.Drawing.Size(10, 22)
        Me.TextBox286.TabIndex = 641
        Me.TextBox286.TabStop = False
        Me.TextBox286.Tag = "Period"
        Me.TextBox286.Text = "."
        '
        'U208
        '
        Me.U208.Location = New System.Drawing.Point(679, 14)
        Me.U208.Name = "U208"
        Me.U208.Size = New System.Drawing.Size(44, 20)
        Me.U208.TabIndex = 629
        Me.U208.Tag = "octet3"
        '
        'U207
        '
        Me.U207.Location = New System.Drawing.Point(625, 14)
        Me.U207.Name = "U207"
        Me.U207.Size = New System.Drawing.Size(44, 20)
        Me.U207.TabIndex = 628
        Me.U207.TabStop = False
        Me.U207.Tag = "octet2"
        '
        'U209
        '
        Me.U209.Location = New System.Drawing.Point(733, 14)
        Me.U209.Name = "U209"
        Me.U209.Size = New System.Drawing.Size(44, 20)
        Me.U209.TabIndex = 630
        '
        'TextBox290
        '
        Me.TextBox290.Location = New System.Drawing.Point(571, 14)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New System.Drawing.Size(44, 20)
        Me.TextBox290.TabIndex = 627
        Me.TextBox290.TabStop = False
        Me.TextBox290.Tag = "octet1"
        '
        'TextBox291
        '
        Me.TextBox291.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox291.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox291.Location = New System.Drawing.Point(505, 13)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.ReadOnly = True
        Me.TextBox291.Size = New System.Drawing.Size(10, 22)
        Me.TextBox291.TabIndex = 640
        Me.TextBox291.TabStop = False
        Me.TextBox291.Tag = "Period"
        Me.TextBox291.Text = "."
        '
        'TextBox292
        '
        Me.TextBox292.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox292.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox292.Location = New System.Drawing.Point(451, 13)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.ReadOnly = True
        Me.TextBox292.Size = New System.Drawing.Size(10, 22)
        Me.TextBox292.TabIndex = 639
        Me.TextBox292.TabStop = False
        Me.TextBox292.Tag = "Period"
        Me.TextBox292.Text = "."
        '
        'TextBox293
        '
        Me.TextBox293.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox293.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox293.Location = New System.Drawing.Point(397, 13)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.ReadOnly = True
        Me.TextBox293.Size = New System.Drawing.Size(10, 22)
        Me.TextBox293.TabIndex = 638
        Me.TextBox293.TabStop = False
        Me.TextBox293.Tag = "Period"
        Me.TextBox293.Text = "."
        '
        'U205
        '
        Me.U205.Location = New System.Drawing.Point(461, 14)
        Me.U205.Name = "U205"
        Me.U205.Size = New System.Drawing.Size(44, 20)
        Me.U205.TabIndex = 625
        Me.U205.Tag = "octet3"
        '
        'U204
        '
        Me.U204.Location = New System.Drawing.Point(407, 14)
        Me.U204.Name = "U204"
        Me.U204.Size = New System.Drawing.Size(44, 20)
        Me.U204.TabIndex = 624
        Me.U204.TabStop = False
        Me.U204.Tag = "octet2"
        '
        'U206
        '
        Me.U206.Location = New System.Drawing.Point(515, 14)
        Me.U206.Name = "U206"
        Me.U206.Size = New System.Drawing.Size(44, 20)
        Me.U206.TabIndex = 626
        '
        'TextBox297
        '
        Me.TextBox297.Location = New System.Drawing.Point(353, 14)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New System.Drawing.Size(44, 20)
        Me.TextBox297.TabIndex = 623
        Me.TextBox297.TabStop = False
        Me.TextBox297.Tag = "octet1"
        '
        'TextBox298
        '
        Me.TextBox298.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox298.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox298.Location = New System.Drawing.Point(284, 13)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.ReadOnly = True
        Me.TextBox298.Size = New System.Drawing.Size(10, 22)
        Me.TextBox298.TabIndex = 637
        Me.TextBox298.TabStop = False
        Me.TextBox298.Tag = "Period"
        Me.TextBox298.Text = "."
        '
        'TextBox299
        '
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox299.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox299.Location = New System.Drawing.Point(230, 13)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.ReadOnly = True
        Me.TextBox299.Size = New System.Drawing.Size(10, 22)
        Me.TextBox299.TabIndex = 636
        Me.TextBox299.TabStop = False
        Me.TextBox299.Tag = "Period"
        Me.TextBox299.Text = "."
        '
        'TextBox300
        '
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox300.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox300.Location = New System.Drawing.Point(176, 13)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.ReadOnly = True
        Me.TextBox300.Size = New System.Drawing.Size(10, 22)
        Me.TextBox300.TabIndex = 635
        Me.TextBox300.TabStop = False
        Me.TextBox300.Tag = "Period"
        Me.TextBox300.Text = "."
        '
        'U202
        '
        Me.U202.Location = New System.Drawing.Point(240, 14)
        Me.U202.Name = "U202"
        Me.U202.Size = New System.Drawing.Size(44, 20)
        Me.U202.TabIndex = 622
        Me.U202.Tag = "octet3"
        '
        'U201
        '
        Me.U201.Location = New System.Drawing.Point(186, 14)
        Me.U201.Name = "U201"
        Me.U201.Size = New System.Drawing.Size(44, 20)
        Me.U201.TabIndex = 621
        Me.U201.TabStop = False
        Me.U201.Tag = "octet2"
        '
        'TextBox303
        '
        Me.TextBox303.Location = New System.Drawing.Point(132, 14)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(44, 20)
        Me.TextBox303.TabIndex = 620
        Me.TextBox303.TabStop = False
        Me.TextBox303.Tag = "octet1"
        '
        'box4Label2
        '
        Me.box4Label2.AutoSize = True
        Me.box4Label2.Location = New System.Drawing.Point(6, 113)
        Me.box4Label2.Name = "box4Label2"
        Me.box4Label2.Size = New System.Drawing.Size(50, 13)
        Me.box4Label2.TabIndex = 618
        Me.box4Label2.Text = "Subnet 2"
        '
        'box4Label1
        '
        Me.box4Label1.AutoSize = True
        Me.box4Label1.Location = New System.Drawing.Point(6, 84)
        Me.box4Label1.Name = "box4Label1"
        Me.box4Label1.Size = New System.Drawing.Size(50, 13)
        Me.box4Label1.TabIndex = 617
        Me.box4Label1.Text = "Subnet 1"
        '
        'box4Label0
        '
        Me.box4Label0.AutoSize = True
        Me.box4Label0.Location = New System.Drawing.Point(6, 55)
        Me.box4Label0.Name = "box4Label0"
        Me.box4Label0.Size = New System.Drawing.Size(50, 13)
        Me.box4Label0.TabIndex = 616
        Me.box4Label0.Text = "Subnet 0"
        '
        'TTSF2
        '
        Me.TTSF2.Location = New System.Drawing.Point(1243, 109)
        Me.TTSF2.Name = "TTSF2"
        Me.TTSF2.Size = New System.Drawing.Size(54, 20)
        Me.TTSF2.TabIndex = 615
        '
        'TTSF1
        '
        Me.TTSF1.Location = New System.Drawing.Point(1243, 79)
        Me.TTSF1.Name = "TTSF1"
        Me.TTSF1.Size = New System.Drawing.Size(54, 20)
        Me.TTSF1.TabIndex = 614
        '
        'TTSF0
        '
        Me.TTSF0.Location = New System.Drawing.Point(1243, 50)
        Me.TTSF0.Name = "TTSF0"
        Me.TTSF0.Size = New System.Drawing.Size(54, 20)
        Me.TTSF0.TabIndex = 613
        '
        'TextBox307
        '
        Me.TextBox307.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox307.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox307.Location = New System.Drawing.Point(1168, 109)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.ReadOnly = True
        Me.TextBox307.Size = New System.Drawing.Size(10, 22)
        Me.TextBox307.TabIndex = 612
        Me.TextBox307.TabStop = False
        Me.TextBox307.Tag = "Period"
        Me.TextBox307.Text = "."
        '
        'TextBox308
        '
        Me.TextBox308.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox308.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox308.Location = New System.Drawing.Point(1114, 109)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.ReadOnly = True
        Me.TextBox308.Size = New System.Drawing.Size(10, 22)
        Me.TextBox308.TabIndex = 611
        Me.TextBox308.TabStop = False
        Me.TextBox308.Tag = "Period"
        Me.TextBox308.Text = "."
        '
        'TextBox309
        '
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox309.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox309.Location = New System.Drawing.Point(1060, 109)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.ReadOnly = True
        Me.TextBox309.Size = New System.Drawing.Size(10, 22)
        Me.TextBox309.TabIndex = 610
        Me.TextBox309.TabStop = False
        Me.TextBox309.Tag = "Period"
        Me.TextBox309.Text = "."
        '
        'TTS12
        '
        Me.TTS12.Location = New System.Drawing.Point(1124, 110)
        Me.TTS12.Name = "TTS12"
        Me.TTS12.Size = New System.Drawing.Size(44, 20)
        Me.TTS12.TabIndex = 608
        Me.TTS12.Tag = "subOctet3"
        '
        'TTS02
        '
        Me.TTS02.Location = New System.Drawing.Point(1070, 110)
        Me.TTS02.Name = "TTS02"
        Me.TTS02.Size = New System.Drawing.Size(44, 20)
        Me.TTS02.TabIndex = 607
        Me.TTS02.TabStop = False
        Me.TTS02.Tag = "subOctet2"
        '
        'TTS22
        '
        Me.TTS22.Location = New System.Drawing.Point(1178, 110)
        Me.TTS22.Name = "TTS22"
        Me.TTS22.Size = New System.Drawing.Size(44, 20)
        Me.TTS22.TabIndex = 609
        '
        'TextBox313
        '
        Me.TextBox313.Location = New System.Drawing.Point(1016, 110)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(44, 20)
        Me.TextBox313.TabIndex = 606
        Me.TextBox313.TabStop = False
        Me.TextBox313.Tag = "subOctet1"
        '
        'TextBox314
        '
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox314.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox314.Location = New System.Drawing.Point(1168, 80)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.ReadOnly = True
        Me.TextBox314.Size = New System.Drawing.Size(10, 22)
        Me.TextBox314.TabIndex = 605
        Me.TextBox314.TabStop = False
        Me.TextBox314.Tag = "Period"
        Me.TextBox314.Text = "."
        '
        'TextBox315
        '
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox315.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox315.Location = New System.Drawing.Point(1114, 80)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.ReadOnly = True
        Me.TextBox315.Size = New System.Drawing.Size(10, 22)
        Me.TextBox315.TabIndex = 604
        Me.TextBox315.TabStop = False
        Me.TextBox315.Tag = "Period"
        Me.TextBox315.Text = "."
        '
        'TextBox316
        '
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox316.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox316.Location = New System.Drawing.Point(1060, 80)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.ReadOnly = True
        Me.TextBox316.Size = New System.Drawing.Size(10, 22)
        Me.TextBox316.TabIndex = 603
        Me.TextBox316.TabStop = False
        Me.TextBox316.Tag = "Period"
        Me.TextBox316.Text = "."
        '
        'TTS11
        '
        Me.TTS11.Location = New System.Drawing.Point(1124, 81)
        Me.TTS11.Name = "TTS11"
        Me.TTS11.Size = New System.Drawing.Size(44, 20)
        Me.TTS11.TabIndex = 601
        Me.TTS11.Tag = "subOctet3"
        '
        'TTS01
        '
        Me.TTS01.Location = New System.Drawing.Point(1070, 81)
        Me.TTS01.Name = "TTS01"
        Me.TTS01.Size = New System.Drawing.Size(44, 20)
        Me.TTS01.TabIndex = 600
        Me.TTS01.TabStop = False
        Me.TTS01.Tag = "subOctet2"
        '
        'TTS21
        '
        Me.TTS21.Location = New System.Drawing.Point(1178, 81)
        Me.TTS21.Name = "TTS21"
        Me.TTS21.Size = New System.Drawing.Size(44, 20)
        Me.TTS21.TabIndex = 602
        '
        'TextBox320
        '
        Me.TextBox320.Location = New System.Drawing.Point(1016, 81)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(44, 20)
        Me.TextBox320.TabIndex = 599
        Me.TextBox320.TabStop = False
        Me.TextBox320.Tag = "subOctet1"
        '
        'TextBox321
        '
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox321.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox321.Location = New System.Drawing.Point(1168, 49)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.ReadOnly = True
        Me.TextBox321.Size = New System.Drawing.Size(10, 22)
        Me.TextBox321.TabIndex = 598
        Me.TextBox321.TabStop = False
        Me.TextBox321.Tag = "Period"
        Me.TextBox321.Text = "."
        '
        'TextBox322
        '
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox322.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox322.Location = New System.Drawing.Point(1114, 49)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.ReadOnly = True
        Me.TextBox322.Size = New System.Drawing.Size(10, 22)
        Me.TextBox322.TabIndex = 597
        Me.TextBox322.TabStop = False
        Me.TextBox322.Tag = "Period"
        Me.TextBox322.Text = "."
        '
        'TextBox323
        '
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox323.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox323.Location = New System.Drawing.Point(1060, 49)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.ReadOnly = True
        Me.TextBox323.Size = New System.Drawing.Size(10, 22)
        Me.TextBox323.TabIndex = 596
        Me.TextBox323.TabStop = False
        Me.TextBox323.Tag = "Period"
        Me.TextBox323.Text = "."
        '
        'TTS10
        '
        Me.TTS10.Location = New System.Drawing.Point(1124, 50)
        Me.TTS10.Name = "TTS10"
        Me.TTS10.Size = New System.Drawing.Size(44, 20)
        Me.TTS10.TabIndex = 594
        Me.TTS10.Tag = "subOctet3"
        '
        'TTS00
        '
        Me.TTS00.Location = New System.Drawing.Point(1070, 50)
        Me.TTS00.Name = "TTS00"
        Me.TTS00.Size = New System.Drawing.Size(44, 20)
        Me.TTS00.TabIndex = 593
        Me.TTS00.TabStop = False
        Me.TTS00.Tag = "subOctet2"
        '
        'TTS20
        '
        Me.TTS20.Location = New System.Drawing.Point(1178, 50)
        Me.TTS20.Name = "TTS20"
        Me.TTS20.Size = New System.Drawing.Size(44, 20)
        Me.TTS20.TabIndex = 595
        '
        'TextBox327
        '
        Me.TextBox327.Location = New System.Drawing.Point(1016, 50)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(44, 20)
        Me.TextBox327.TabIndex = 592
        Me.TextBox327.TabStop = False
        Me.TextBox327.Tag = "subOctet1"
        '
        'TTN20
        '
        Me.TTN20.Location = New System.Drawing.Point(294, 52)
        Me.TTN20.Name = "TTN20"
        Me.TTN20.Size = New System.Drawing.Size(44, 20)
        Me.TTN20.TabIndex = 591
        '
        'TextBox329
        '
        Me.TextBox329.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox329.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox329.Location = New System.Drawing.Point(946, 108)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.ReadOnly = True
        Me.TextBox329.Size = New System.Drawing.Size(10, 22)
        Me.TextBox329.TabIndex = 590
        Me.TextBox329.TabStop = False
        Me.TextBox329.Tag = "Period"
        Me.TextBox329.Text = "."
        '
        'TextBox330
        '
        Me.TextBox330.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox330.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox330.Location = New System.Drawing.Point(892, 108)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.ReadOnly = True
        Me.TextBox330.Size = New System.Drawing.Size(10, 22)
        Me.TextBox330.TabIndex = 589
        Me.TextBox330.TabStop = False
        Me.TextBox330.Tag = "Period"
        Me.TextBox330.Text = "."
        '
        'TextBox331
        '
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox331.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox331.Location = New System.Drawing.Point(838, 108)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.ReadOnly = True
        Me.TextBox331.Size = New System.Drawing.Size(10, 22)
        Me.TextBox331.TabIndex = 588
        Me.TextBox331.TabStop = False
        Me.TextBox331.Tag = "Period"
        Me.TextBox331.Text = "."
        '
        'TTB12
        '
        Me.TTB12.Location = New System.Drawing.Point(902, 109)
        Me.TTB12.Name = "TTB12"
        Me.TTB12.Size = New System.Drawing.Size(44, 20)
        Me.TTB12.TabIndex = 565
        Me.TTB12.Tag = "octet3"
        '
        'TTB02
        '
        Me.TTB02.Location = New System.Drawing.Point(848, 109)
        Me.TTB02.Name = "TTB02"
        Me.TTB02.Size = New System.Drawing.Size(44, 20)
        Me.TTB02.TabIndex = 564
        Me.TTB02.TabStop = False
        Me.TTB02.Tag = "octet2"
        '
        'TTB22
        '
        Me.TTB22.Location = New System.Drawing.Point(956, 109)
        Me.TTB22.Name = "TTB22"
        Me.TTB22.Size = New System.Drawing.Size(44, 20)
        Me.TTB22.TabIndex = 566
        '
        'TextBox335
        '
        Me.TextBox335.Location = New System.Drawing.Point(794, 109)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(44, 20)
        Me.TextBox335.TabIndex = 563
        Me.TextBox335.TabStop = False
        Me.TextBox335.Tag = "octet1"
        '
        'TextBox336
        '
        Me.TextBox336.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox336.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox336.Location = New System.Drawing.Point(723, 108)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.ReadOnly = True
        Me.TextBox336.Size = New System.Drawing.Size(10, 22)
        Me.TextBox336.TabIndex = 587
        Me.TextBox336.TabStop = False
        Me.TextBox336.Tag = "Period"
        Me.TextBox336.Text = "."
        '
        'TextBox337
        '
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox337.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox337.Location = New System.Drawing.Point(669, 108)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.ReadOnly = True
        Me.TextBox337.Size = New System.Drawing.Size(10, 22)
        Me.TextBox337.TabIndex = 586
        Me.TextBox337.TabStop = False
        Me.TextBox337.Tag = "Period"
        Me.TextBox337.Text = "."
        '
        'TextBox338
        '
        Me.TextBox338.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox338.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox338.Location = New System.Drawing.Point(615, 108)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.ReadOnly = True
        Me.TextBox338.Size = New System.Drawing.Size(10, 22)
        Me.TextBox338.TabIndex = 585
        Me.TextBox338.TabStop = False
        Me.TextBox338.Tag = "Period"
        Me.TextBox338.Text = "."
        '
        'TTL12
        '
        Me.TTL12.Location = New System.Drawing.Point(679, 109)
        Me.TTL12.Name = "TTL12"
        Me.TTL12.Size = New System.Drawing.Size(44, 20)
        Me.TTL12.TabIndex = 561
        Me.TTL12.Tag = "octet3"
        '
        'TTL02
        '
        Me.TTL02.Location = New System.Drawing.Point(625, 109)
        Me.TTL02.Name = "TTL02"
        Me.TTL02.Size = New System.Drawing.Size(44, 20)
        Me.TTL02.TabIndex = 560
        Me.TTL02.TabStop = False
        Me.TTL02.Tag = "octet2"
        '
        'TTL22
        '
        Me.TTL22.Location = New System.Drawing.Point(733, 109)
        Me.TTL22.Name = "TTL22"
        Me.TTL22.Size = New System.Drawing.Size(44, 20)
        Me.TTL22.TabIndex = 562
        '
        'TextBox342
        '
        Me.TextBox342.Location = New System.Drawing.Point(571, 109)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(44, 20)
        Me.TextBox342.TabIndex = 559
        Me.TextBox342.TabStop = False
        Me.TextBox342.Tag = "octet1"
        '
        'TextBox343
        '
        Me.TextBox343.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox343.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox343.Location = New System.Drawing.Point(505, 108)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.ReadOnly = True
        Me.TextBox343.Size = New System.Drawing.Size(10, 22)
        Me.TextBox343.TabIndex = 584
        Me.TextBox343.TabStop = False
        Me.TextBox343.Tag = "Period"
        Me.TextBox343.Text = "."
        '
        'TextBox344
        '
        Me.TextBox344.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox344.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox344.Location = New System.Drawing.Point(451, 108)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.ReadOnly = True
        Me.TextBox344.Size = New System.Drawing.Size(10, 22)
        Me.TextBox344.TabIndex = 583
        Me.TextBox344.TabStop = False
        Me.TextBox344.Tag = "Period"
        Me.TextBox344.Text = "."
        '
        'TextBox345
        '
        Me.TextBox345.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox345.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox345.Location = New System.Drawing.Point(397, 108)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.ReadOnly = True
        Me.TextBox345.Size = New System.Drawing.Size(10, 22)
        Me.TextBox345.TabIndex = 582
        Me.TextBox345.TabStop = False
        Me.TextBox345.Tag = "Period"
        Me.TextBox345.Text = "."
        '
        'TTF12
        '
        Me.TTF12.Location = New System.Drawing.Point(461, 109)
        Me.TTF12.Name = "TTF12"
        Me.TTF12.Size = New System.Drawing.Size(44, 20)
        Me.TTF12.TabIndex = 557
        Me.TTF12.Tag = "octet3"
        '
        'TTF02
        '
        Me.TTF02.Location = New System.Drawing.Point(407, 109)
        Me.TTF02.Name = "TTF02"
        Me.TTF02.Size = New System.Drawing.Size(44, 20)
        Me.TTF02.TabIndex = 556
        Me.TTF02.TabStop = False
        Me.TTF02.Tag = "octet2"
        '
        'TTF22
        '
        Me.TTF22.Location = New System.Drawing.Point(515, 109)
        Me.TTF22.Name = "TTF22"
        Me.TTF22.Size = New System.Drawing.Size(44, 20)
        Me.TTF22.TabIndex = 558
        '
        'TextBox349
        '
        Me.TextBox349.Location = New System.Drawing.Point(353, 109)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New System.Drawing.Size(44, 20)
        Me.TextBox349.TabIndex = 555
        Me.TextBox349.TabStop = False
        Me.TextBox349.Tag = "octet1"
        '
        'TextBox350
        '
        Me.TextBox350.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox350.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox350.Location = New System.Drawing.Point(284, 108)
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.ReadOnly = True
        Me.TextBox350.Size = New System.Drawing.Size(10, 22)
        Me.TextBox350.TabIndex = 581
        Me.TextBox350.TabStop = False
        Me.TextBox350.Tag = "Period"
        Me.TextBox350.Text = "."
        '
        'TextBox351
        '
        Me.TextBox351.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox351.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox351.Location = New System.Drawing.Point(230, 108)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.ReadOnly = True
        Me.TextBox351.Size = New System.Drawing.Size(10, 22)
        Me.TextBox351.TabIndex = 580
        Me.TextBox351.TabStop = False
        Me.TextBox351.Tag = "Period"
        Me.TextBox351.Text = "."
        '
        'TextBox352
        '
        Me.TextBox352.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox352.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox352.Location = New System.Drawing.Point(176, 108)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.ReadOnly = True
        Me.TextBox352.Size = New System.Drawing.Size(10, 22)
        Me.TextBox352.TabIndex = 579
        Me.TextBox352.TabStop = False
        Me.TextBox352.Tag = "Period"
        Me.TextBox352.Text = "."
        '
    End Sub
End Class
