Partial Public Class form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'U108
        '
        Me.U108.Size = New System.Drawing.Size(44, 20)
        Me.U108.TabIndex = 780
        Me.U108.Tag = "octet3"
        '
        'STL10
        '
        Me.STL10.Location = New System.Drawing.Point(679, 62)
        Me.STL10.Name = "STL10"
        Me.STL10.Size = New System.Drawing.Size(44, 20)
        Me.STL10.TabIndex = 668
        Me.STL10.Tag = "octet3"
        '
        'U107
        '
        Me.U107.Location = New System.Drawing.Point(625, 20)
        Me.U107.Name = "U107"
        Me.U107.Size = New System.Drawing.Size(44, 20)
        Me.U107.TabIndex = 779
        Me.U107.TabStop = False
        Me.U107.Tag = "octet2"
        '
        'TextBox132
        '
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.Location = New System.Drawing.Point(615, 61)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(10, 22)
        Me.TextBox132.TabIndex = 691
        Me.TextBox132.TabStop = False
        Me.TextBox132.Tag = "Period"
        Me.TextBox132.Text = "."
        '
        'U109
        '
        Me.U109.Location = New System.Drawing.Point(733, 20)
        Me.U109.Name = "U109"
        Me.U109.Size = New System.Drawing.Size(44, 20)
        Me.U109.TabIndex = 781
        '
        'TextBox131
        '
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(669, 61)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(10, 22)
        Me.TextBox131.TabIndex = 692
        Me.TextBox131.TabStop = False
        Me.TextBox131.Tag = "Period"
        Me.TextBox131.Text = "."
        '
        'TextBox254
        '
        Me.TextBox254.Location = New System.Drawing.Point(571, 20)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(44, 20)
        Me.TextBox254.TabIndex = 778
        Me.TextBox254.TabStop = False
        Me.TextBox254.Tag = "octet1"
        '
        'TextBox126
        '
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(723, 61)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(10, 22)
        Me.TextBox126.TabIndex = 695
        Me.TextBox126.TabStop = False
        Me.TextBox126.Tag = "Period"
        Me.TextBox126.Text = "."
        '
        'TextBox255
        '
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox255.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox255.Location = New System.Drawing.Point(505, 19)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.ReadOnly = True
        Me.TextBox255.Size = New System.Drawing.Size(10, 22)
        Me.TextBox255.TabIndex = 791
        Me.TextBox255.TabStop = False
        Me.TextBox255.Tag = "Period"
        Me.TextBox255.Text = "."
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(794, 62)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(44, 20)
        Me.TextBox125.TabIndex = 670
        Me.TextBox125.TabStop = False
        Me.TextBox125.Tag = "octet1"
        '
        'TextBox256
        '
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.Location = New System.Drawing.Point(451, 19)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.ReadOnly = True
        Me.TextBox256.Size = New System.Drawing.Size(10, 22)
        Me.TextBox256.TabIndex = 790
        Me.TextBox256.TabStop = False
        Me.TextBox256.Tag = "Period"
        Me.TextBox256.Text = "."
        '
        'STB20
        '
        Me.STB20.Location = New System.Drawing.Point(956, 62)
        Me.STB20.Name = "STB20"
        Me.STB20.Size = New System.Drawing.Size(44, 20)
        Me.STB20.TabIndex = 673
        '
        'TextBox257
        '
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox257.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox257.Location = New System.Drawing.Point(397, 19)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.ReadOnly = True
        Me.TextBox257.Size = New System.Drawing.Size(10, 22)
        Me.TextBox257.TabIndex = 789
        Me.TextBox257.TabStop = False
        Me.TextBox257.Tag = "Period"
        Me.TextBox257.Text = "."
        '
        'STB00
        '
        Me.STB00.Location = New System.Drawing.Point(848, 62)
        Me.STB00.Name = "STB00"
        Me.STB00.Size = New System.Drawing.Size(44, 20)
        Me.STB00.TabIndex = 671
        Me.STB00.TabStop = False
        Me.STB00.Tag = "octet2"
        '
        'U105
        '
        Me.U105.Location = New System.Drawing.Point(461, 20)
        Me.U105.Name = "U105"
        Me.U105.Size = New System.Drawing.Size(44, 20)
        Me.U105.TabIndex = 776
        Me.U105.Tag = "octet3"
        '
        'STB10
        '
        Me.STB10.Location = New System.Drawing.Point(902, 62)
        Me.STB10.Name = "STB10"
        Me.STB10.Size = New System.Drawing.Size(44, 20)
        Me.STB10.TabIndex = 672
        Me.STB10.Tag = "octet3"
        '
        'U104
        '
        Me.U104.Location = New System.Drawing.Point(407, 20)
        Me.U104.Name = "U104"
        Me.U104.Size = New System.Drawing.Size(44, 20)
        Me.U104.TabIndex = 775
        Me.U104.TabStop = False
        Me.U104.Tag = "octet2"
        '
        'TextBox118
        '
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(838, 61)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(10, 22)
        Me.TextBox118.TabIndex = 701
        Me.TextBox118.TabStop = False
        Me.TextBox118.Tag = "Period"
        Me.TextBox118.Text = "."
        '
        'U106
        '
        Me.U106.Location = New System.Drawing.Point(515, 20)
        Me.U106.Name = "U106"
        Me.U106.Size = New System.Drawing.Size(44, 20)
        Me.U106.TabIndex = 777
        '
        'TextBox117
        '
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(892, 61)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(10, 22)
        Me.TextBox117.TabIndex = 703
        Me.TextBox117.TabStop = False
        Me.TextBox117.Tag = "Period"
        Me.TextBox117.Text = "."
        '
        'TextBox261
        '
        Me.TextBox261.Location = New System.Drawing.Point(353, 20)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(44, 20)
        Me.TextBox261.TabIndex = 774
        Me.TextBox261.TabStop = False
        Me.TextBox261.Tag = "octet1"
        '
        'TextBox116
        '
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(946, 61)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(10, 22)
        Me.TextBox116.TabIndex = 704
        Me.TextBox116.TabStop = False
        Me.TextBox116.Tag = "Period"
        Me.TextBox116.Text = "."
        '
        'TextBox262
        '
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox262.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox262.Location = New System.Drawing.Point(284, 19)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.ReadOnly = True
        Me.TextBox262.Size = New System.Drawing.Size(10, 22)
        Me.TextBox262.TabIndex = 788
        Me.TextBox262.TabStop = False
        Me.TextBox262.Tag = "Period"
        Me.TextBox262.Text = "."
        '
        'STB0
        '
        Me.STB0.Location = New System.Drawing.Point(73, 62)
        Me.STB0.Name = "STB0"
        Me.STB0.Size = New System.Drawing.Size(44, 20)
        Me.STB0.TabIndex = 658
        '
        'TextBox263
        '
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox263.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox263.Location = New System.Drawing.Point(230, 19)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.ReadOnly = True
        Me.TextBox263.Size = New System.Drawing.Size(10, 22)
        Me.TextBox263.TabIndex = 787
        Me.TextBox263.TabStop = False
        Me.TextBox263.Tag = "Period"
        Me.TextBox263.Text = "."
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(132, 91)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(44, 20)
        Me.TextBox114.TabIndex = 677
        Me.TextBox114.TabStop = False
        Me.TextBox114.Tag = "octet1"
        '
        'TextBox264
        '
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox264.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox264.Location = New System.Drawing.Point(176, 19)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.ReadOnly = True
        Me.TextBox264.Size = New System.Drawing.Size(10, 22)
        Me.TextBox264.TabIndex = 786
        Me.TextBox264.TabStop = False
        Me.TextBox264.Tag = "Period"
        Me.TextBox264.Text = "."
        '
        'STN21
        '
        Me.STN21.Location = New System.Drawing.Point(294, 91)
        Me.STN21.Name = "STN21"
        Me.STN21.Size = New System.Drawing.Size(44, 20)
        Me.STN21.TabIndex = 680
        '
        'U102
        '
        Me.U102.Location = New System.Drawing.Point(240, 20)
        Me.U102.Name = "U102"
        Me.U102.Size = New System.Drawing.Size(44, 20)
        Me.U102.TabIndex = 773
        Me.U102.Tag = "octet3"
        '
        'STN01
        '
        Me.STN01.Location = New System.Drawing.Point(186, 91)
        Me.STN01.Name = "STN01"
        Me.STN01.Size = New System.Drawing.Size(44, 20)
        Me.STN01.TabIndex = 678
        Me.STN01.TabStop = False
        Me.STN01.Tag = "octet2"
        '
        'U101
        '
        Me.U101.Location = New System.Drawing.Point(186, 20)
        Me.U101.Name = "U101"
        Me.U101.Size = New System.Drawing.Size(44, 20)
        Me.U101.TabIndex = 772
        Me.U101.TabStop = False
        Me.U101.Tag = "octet2"
        '
        'TextBox103
        '
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(176, 90)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(10, 22)
        Me.TextBox103.TabIndex = 718
        Me.TextBox103.TabStop = False
        Me.TextBox103.Tag = "Period"
        Me.TextBox103.Text = "."
        '
        'TextBox267
        '
        Me.TextBox267.Location = New System.Drawing.Point(132, 20)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(44, 20)
        Me.TextBox267.TabIndex = 771
        Me.TextBox267.TabStop = False
        Me.TextBox267.Tag = "octet1"
        '
        'TextBox102
        '
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(230, 90)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(10, 22)
        Me.TextBox102.TabIndex = 719
        Me.TextBox102.TabStop = False
        Me.TextBox102.Tag = "Period"
        Me.TextBox102.Text = "."
        '
        'box3Label2
        '
        Me.box3Label2.AutoSize = True
        Me.box3Label2.Location = New System.Drawing.Point(6, 124)
        Me.box3Label2.Name = "box3Label2"
        Me.box3Label2.Size = New System.Drawing.Size(50, 13)
        Me.box3Label2.TabIndex = 769
        Me.box3Label2.Text = "Subnet 2"
        '
        'TextBox97
        '
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(284, 90)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(10, 22)
        Me.TextBox97.TabIndex = 720
        Me.TextBox97.TabStop = False
        Me.TextBox97.Tag = "Period"
        Me.TextBox97.Text = "."
        '
        'box3Label1
        '
        Me.box3Label1.AutoSize = True
        Me.box3Label1.Location = New System.Drawing.Point(6, 95)
        Me.box3Label1.Name = "box3Label1"
        Me.box3Label1.Size = New System.Drawing.Size(50, 13)
        Me.box3Label1.TabIndex = 768
        Me.box3Label1.Text = "Subnet 1"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(353, 91)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(44, 20)
        Me.TextBox96.TabIndex = 682
        Me.TextBox96.TabStop = False
        Me.TextBox96.Tag = "octet1"
        '
        'box3Label0
        '
        Me.box3Label0.AutoSize = True
        Me.box3Label0.Location = New System.Drawing.Point(6, 66)
        Me.box3Label0.Name = "box3Label0"
        Me.box3Label0.Size = New System.Drawing.Size(50, 13)
        Me.box3Label0.TabIndex = 767
        Me.box3Label0.Text = "Subnet 0"
        '
        'STF21
        '
        Me.STF21.Location = New System.Drawing.Point(515, 91)
        Me.STF21.Name = "STF21"
        Me.STF21.Size = New System.Drawing.Size(44, 20)
        Me.STF21.TabIndex = 687
        '
        'STSF2
        '
        Me.STSF2.Location = New System.Drawing.Point(1243, 120)
        Me.STSF2.Name = "STSF2"
        Me.STSF2.Size = New System.Drawing.Size(54, 20)
        Me.STSF2.TabIndex = 766
        '
        'STF01
        '
        Me.STF01.Location = New System.Drawing.Point(407, 91)
        Me.STF01.Name = "STF01"
        Me.STF01.Size = New System.Drawing.Size(44, 20)
        Me.STF01.TabIndex = 685
        Me.STF01.TabStop = False
        Me.STF01.Tag = "octet2"
        '
        'STSF1
        '
        Me.STSF1.Location = New System.Drawing.Point(1243, 90)
        Me.STSF1.Name = "STSF1"
        Me.STSF1.Size = New System.Drawing.Size(54, 20)
        Me.STSF1.TabIndex = 765
        '
        'STF11
        '
        Me.STF11.Location = New System.Drawing.Point(461, 91)
        Me.STF11.Name = "STF11"
        Me.STF11.Size = New System.Drawing.Size(44, 20)
        Me.STF11.TabIndex = 686
        Me.STF11.Tag = "octet3"
        '
        'STSF0
        '
        Me.STSF0.Location = New System.Drawing.Point(1243, 61)
        Me.STSF0.Name = "STSF0"
        Me.STSF0.Size = New System.Drawing.Size(54, 20)
        Me.STSF0.TabIndex = 764
        '
        'TextBox88
        '
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(397, 90)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(10, 22)
        Me.TextBox88.TabIndex = 721
        Me.TextBox88.TabStop = False
        Me.TextBox88.Tag = "Period"
        Me.TextBox88.Text = "."
        '
        'TextBox196
        '
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.Location = New System.Drawing.Point(1168, 120)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.ReadOnly = True
        Me.TextBox196.Size = New System.Drawing.Size(10, 22)
        Me.TextBox196.TabIndex = 763
        Me.TextBox196.TabStop = False
        Me.TextBox196.Tag = "Period"
        Me.TextBox196.Text = "."
        '
        'TextBox84
        '
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(451, 90)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(10, 22)
        Me.TextBox84.TabIndex = 722
        Me.TextBox84.TabStop = False
        Me.TextBox84.Tag = "Period"
        Me.TextBox84.Text = "."
        '
        'TextBox197
        '
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.Location = New System.Drawing.Point(1114, 120)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.ReadOnly = True
        Me.TextBox197.Size = New System.Drawing.Size(10, 22)
        Me.TextBox197.TabIndex = 762
        Me.TextBox197.TabStop = False
        Me.TextBox197.Tag = "Period"
        Me.TextBox197.Text = "."
        '
        'TextBox83
        '
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(505, 90)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(10, 22)
        Me.TextBox83.TabIndex = 723
        Me.TextBox83.TabStop = False
        Me.TextBox83.Tag = "Period"
        Me.TextBox83.Text = "."
        '
        'TextBox198
        '
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.Location = New System.Drawing.Point(1060, 120)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.ReadOnly = True
        Me.TextBox198.Size = New System.Drawing.Size(10, 22)
        Me.TextBox198.TabIndex = 761
        Me.TextBox198.TabStop = False
        Me.TextBox198.Tag = "Period"
        Me.TextBox198.Text = "."
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(571, 91)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(44, 20)
        Me.TextBox82.TabIndex = 688
        Me.TextBox82.TabStop = False
        Me.TextBox82.Tag = "octet1"
        '
        'STS12
        '
        Me.STS12.Location = New System.Drawing.Point(1124, 121)
        Me.STS12.Name = "STS12"
        Me.STS12.Size = New System.Drawing.Size(44, 20)
        Me.STS12.TabIndex = 759
        Me.STS12.Tag = "subOctet3"
        '
        'STL21
        '
        Me.STL21.Location = New System.Drawing.Point(733, 91)
        Me.STL21.Name = "STL21"
        Me.STL21.Size = New System.Drawing.Size(44, 20)
        Me.STL21.TabIndex = 693
        '
        'STS02
        '
        Me.STS02.Location = New System.Drawing.Point(1070, 121)
        Me.STS02.Name = "STS02"
        Me.STS02.Size = New System.Drawing.Size(44, 20)
        Me.STS02.TabIndex = 758
        Me.STS02.TabStop = False
        Me.STS02.Tag = "subOctet2"
        '
        'STL01
        '
        Me.STL01.Location = New System.Drawing.Point(625, 91)
        Me.STL01.Name = "STL01"
        Me.STL01.Size = New System.Drawing.Size(44, 20)
        Me.STL01.TabIndex = 689
        Me.STL01.TabStop = False
        Me.STL01.Tag = "octet2"
        '
        'STS22
        '
        Me.STS22.Location = New System.Drawing.Point(1178, 121)
        Me.STS22.Name = "STS22"
        Me.STS22.Size = New System.Drawing.Size(44, 20)
        Me.STS22.TabIndex = 760
        '
        'STL11
        '
        Me.STL11.Location = New System.Drawing.Point(679, 91)
        Me.STL11.Name = "STL11"
        Me.STL11.Size = New System.Drawing.Size(44, 20)
        Me.STL11.TabIndex = 690
        Me.STL11.Tag = "octet3"
        '
        'TextBox210
        '
        Me.TextBox210.Location = New System.Drawing.Point(1016, 121)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(44, 20)
        Me.TextBox210.TabIndex = 757
        Me.TextBox210.TabStop = False
        Me.TextBox210.Tag = "subOctet1"
        '
        'TextBox78
        '
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(615, 90)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(10, 22)
        Me.TextBox78.TabIndex = 724
        Me.TextBox78.TabStop = False
        Me.TextBox78.Tag = "Period"
        Me.TextBox78.Text = "."
        '
        'TextBox186
        '
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.Location = New System.Drawing.Point(1168, 91)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.ReadOnly = True
        Me.TextBox186.Size = New System.Drawing.Size(10, 22)
        Me.TextBox186.TabIndex = 756
        Me.TextBox186.TabStop = False
        Me.TextBox186.Tag = "Period"
        Me.TextBox186.Text = "."
        '
        'TextBox77
        '
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(669, 90)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(10, 22)
        Me.TextBox77.TabIndex = 725
        Me.TextBox77.TabStop = False
        Me.TextBox77.Tag = "Period"
        Me.TextBox77.Text = "."
        '
        'TextBox187
        '
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.Location = New System.Drawing.Point(1114, 91)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.ReadOnly = True
        Me.TextBox187.Size = New System.Drawing.Size(10, 22)
        Me.TextBox187.TabIndex = 755
        Me.TextBox187.TabStop = False
        Me.TextBox187.Tag = "Period"
        Me.TextBox187.Text = "."
        '
        'TextBox76
        '
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(723, 90)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(10, 22)
        Me.TextBox76.TabIndex = 726
        Me.TextBox76.TabStop = False
        Me.TextBox76.Tag = "Period"
        Me.TextBox76.Text = "."
        '
        'TextBox188
        '
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.Location = New System.Drawing.Point(1060, 91)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.ReadOnly = True
        Me.TextBox188.Size = New System.Drawing.Size(10, 22)
        Me.TextBox188.TabIndex = 754
        Me.TextBox188.TabStop = False
        Me.TextBox188.Tag = "Period"
        Me.TextBox188.Text = "."
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(794, 91)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(44, 20)
        Me.TextBox75.TabIndex = 694
        Me.TextBox75.TabStop = False
        Me.TextBox75.Tag = "octet1"
        '
        'STS11
        '
        Me.STS11.Location = New System.Drawing.Point(1124, 92)
        Me.STS11.Name = "STS11"
        Me.STS11.Size = New System.Drawing.Size(44, 20)
        Me.STS11.TabIndex = 752
        Me.STS11.Tag = "subOctet3"
        '
        'STB21
        '
        Me.STB21.Location = New System.Drawing.Point(956, 91)
        Me.STB21.Name = "STB21"
        Me.STB21.Size = New System.Drawing.Size(44, 20)
        Me.STB21.TabIndex = 698
        '
        'STS01
        '
        Me.STS01.Location = New System.Drawing.Point(1070, 92)
        Me.STS01.Name = "STS01"
        Me.STS01.Size = New System.Drawing.Size(44, 20)
        Me.STS01.TabIndex = 751
        Me.STS01.TabStop = False
        Me.STS01.Tag = "subOctet2"
        '
        'STB01
        '
        Me.STB01.Location = New System.Drawing.Point(848, 91)
        Me.STB01.Name = "STB01"
        Me.STB01.Size = New System.Drawing.Size(44, 20)
        Me.STB01.TabIndex = 696
        Me.STB01.TabStop = False
        Me.STB01.Tag = "octet2"
        '
        'STS21
        '
        Me.STS21.Location = New System.Drawing.Point(1178, 92)
        Me.STS21.Name = "STS21"
        Me.STS21.Size = New System.Drawing.Size(44, 20)
        Me.STS21.TabIndex = 753
        '
        'STB11
        '
        Me.STB11.Location = New System.Drawing.Point(902, 91)
        Me.STB11.Name = "STB11"
        Me.STB11.Size = New System.Drawing.Size(44, 20)
        Me.STB11.TabIndex = 697
        Me.STB11.Tag = "octet3"
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(1016, 92)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(44, 20)
        Me.TextBox192.TabIndex = 750
        Me.TextBox192.TabStop = False
        Me.TextBox192.Tag = "subOctet1"
        '
        'TextBox67
        '
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(838, 90)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(10, 22)
        Me.TextBox67.TabIndex = 727
        Me.TextBox67.TabStop = False
        Me.TextBox67.Tag = "Period"
        Me.TextBox67.Text = "."
        '
        'TextBox169
        '
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.Location = New System.Drawing.Point(1168, 60)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Size = New System.Drawing.Size(10, 22)
        Me.TextBox169.TabIndex = 749
        Me.TextBox169.TabStop = False
        Me.TextBox169.Tag = "Period"
        Me.TextBox169.Text = "."
        '
        'TextBox66
        '
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(892, 90)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(10, 22)
        Me.TextBox66.TabIndex = 728
        Me.TextBox66.TabStop = False
        Me.TextBox66.Tag = "Period"
        Me.TextBox66.Text = "."
        '
        'TextBox174
        '
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.Location = New System.Drawing.Point(1114, 60)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(10, 22)
        Me.TextBox174.TabIndex = 748
        Me.TextBox174.TabStop = False
        Me.TextBox174.Tag = "Period"
        Me.TextBox174.Text = "."
        '
        'TextBox61
        '
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(946, 90)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(10, 22)
        Me.TextBox61.TabIndex = 729
        Me.TextBox61.TabStop = False
        Me.TextBox61.Tag = "Period"
        Me.TextBox61.Text = "."
        '
        'TextBox175
        '
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.Location = New System.Drawing.Point(1060, 60)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(10, 22)
        Me.TextBox175.TabIndex = 747
        Me.TextBox175.TabStop = False
        Me.TextBox175.Tag = "Period"
        Me.TextBox175.Text = "."
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(132, 120)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(44, 20)
        Me.TextBox60.TabIndex = 699
        Me.TextBox60.TabStop = False
        Me.TextBox60.Tag = "octet1"
        '
        'STS10
        '
        Me.STS10.Location = New System.Drawing.Point(1124, 61)
        Me.STS10.Name = "STS10"
        Me.STS10.Size = New System.Drawing.Size(44, 20)
        Me.STS10.TabIndex = 745
        Me.STS10.Tag = "subOctet3"
        '
        'STN22
        '
        Me.STN22.Location = New System.Drawing.Point(294, 120)
        Me.STN22.Name = "STN22"
        Me.STN22.Size = New System.Drawing.Size(44, 20)
        Me.STN22.TabIndex = 705
        '
        'STS00
        '
        Me.STS00.Location = New System.Drawing.Point(1070, 61)
        Me.STS00.Name = "STS00"
        Me.STS00.Size = New System.Drawing.Size(44, 20)
        Me.STS00.TabIndex = 744
        Me.STS00.TabStop = False
        Me.STS00.Tag = "subOctet2"
        '
        'STN02
        '
        Me.STN02.Location = New System.Drawing.Point(186, 120)
        Me.STN02.Name = "STN02"
        Me.STN02.Size = New System.Drawing.Size(44, 20)
        Me.STN02.TabIndex = 700
        Me.STN02.TabStop = False
        Me.STN02.Tag = "octet2"
        '
        'STS20
        '
        Me.STS20.Location = New System.Drawing.Point(1178, 61)
        Me.STS20.Name = "STS20"
        Me.STS20.Size = New System.Drawing.Size(44, 20)
        Me.STS20.TabIndex = 746
        '
        'STN12
        '
        Me.STN12.Location = New System.Drawing.Point(240, 120)
        Me.STN12.Name = "STN12"
        Me.STN12.Size = New System.Drawing.Size(44, 20)
        Me.STN12.TabIndex = 702
        Me.STN12.Tag = "octet3"
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(1016, 61)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(44, 20)
        Me.TextBox183.TabIndex = 743
        Me.TextBox183.TabStop = False
        Me.TextBox183.Tag = "subOctet1"
        '
        'TextBox52
        '
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(176, 119)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(10, 22)
        Me.TextBox52.TabIndex = 730
        Me.TextBox52.TabStop = False
        Me.TextBox52.Tag = "Period"
        Me.TextBox52.Text = "."
        '
        'STN20
        '
        Me.STN20.Location = New System.Drawing.Point(294, 63)
        Me.STN20.Name = "STN20"
        Me.STN20.Size = New System.Drawing.Size(44, 20)
        Me.STN20.TabIndex = 742
        '
        'TextBox48
        '
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(230, 119)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(10, 22)
        Me.TextBox48.TabIndex = 731
        Me.TextBox48.TabStop = False
        Me.TextBox48.Tag = "Period"
        Me.TextBox48.Text = "."
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(946, 119)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(10, 22)
        Me.TextBox9.TabIndex = 741
        Me.TextBox9.TabStop = False
        Me.TextBox9.Tag = "Period"
        Me.TextBox9.Text = "."
        '
        'TextBox47
        '
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(284, 119)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(10, 22)
        Me.TextBox47.TabIndex = 732
        Me.TextBox47.TabStop = False
        Me.TextBox47.Tag = "Period"
        Me.TextBox47.Text = "."
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(892, 119)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(10, 22)
        Me.TextBox10.TabIndex = 740
        Me.TextBox10.TabStop = False
        Me.TextBox10.Tag = "Period"
        Me.TextBox10.Text = "."
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(353, 120)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(44, 20)
        Me.TextBox46.TabIndex = 706
        Me.TextBox46.TabStop = False
        Me.TextBox46.Tag = "octet1"
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(838, 119)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(10, 22)
        Me.TextBox11.TabIndex = 739
        Me.TextBox11.TabStop = False
        Me.TextBox11.Tag = "Period"
        Me.TextBox11.Text = "."
        '
        'STF22
        '
        Me.STF22.Location = New System.Drawing.Point(515, 120)
        Me.STF22.Name = "STF22"
        Me.STF22.Size = New System.Drawing.Size(44, 20)
        Me.STF22.TabIndex = 709
        '
        'STB12
        '
        Me.STB12.Location = New System.Drawing.Point(902, 120)
        Me.STB12.Name = "STB12"
        Me.STB12.Size = New System.Drawing.Size(44, 20)
        Me.STB12.TabIndex = 716
        Me.STB12.Tag = "octet3"
        '
        'STF02
        '
        Me.STF02.Location = New System.Drawing.Point(407, 120)
        Me.STF02.Name = "STF02"
        Me.STF02.Size = New System.Drawing.Size(44, 20)
        Me.STF02.TabIndex = 707
        Me.STF02.TabStop = False
        Me.STF02.Tag = "octet2"
        '
        'STB02
        '
        Me.STB02.Location = New System.Drawing.Point(848, 120)
        Me.STB02.Name = "STB02"
        Me.STB02.Size = New System.Drawing.Size(44, 20)
        Me.STB02.TabIndex = 715
        Me.STB02.TabStop = False
        Me.STB02.Tag = "octet2"
        '
        'STF12
        '
        Me.STF12.Location = New System.Drawing.Point(461, 120)
        Me.STF12.Name = "STF12"
        Me.STF12.Size = New System.Drawing.Size(44, 20)
        Me.STF12.TabIndex = 708
        Me.STF12.Tag = "octet3"
        '
        'STB22
        '
        Me.STB22.Location = New System.Drawing.Point(956, 120)
        Me.STB22.Name = "STB22"
        Me.STB22.Size = New System.Drawing.Size(44, 20)
        Me.STB22.TabIndex = 717
        '
        'TextBox41
        '
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(397, 119)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(10, 22)
        Me.TextBox41.TabIndex = 733
        Me.TextBox41.TabStop = False
        Me.TextBox41.Tag = "Period"
        Me.TextBox41.Text = "."
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(794, 120)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(44, 20)
        Me.TextBox22.TabIndex = 714
        Me.TextBox22.TabStop = False
        Me.TextBox22.Tag = "octet1"
        '
        'TextBox40
        '
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(451, 119)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(10, 22)
        Me.TextBox40.TabIndex = 734
        Me.TextBox40.TabStop = False
        Me.TextBox40.Tag = "Period"
        Me.TextBox40.Text = "."
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(723, 119)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(10, 22)
        Me.TextBox23.TabIndex = 738
        Me.TextBox23.TabStop = False
        Me.TextBox23.Tag = "Period"
        Me.TextBox23.Text = "."
        '
        'TextBox38
        '
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(505, 119)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(10, 22)
        Me.TextBox38.TabIndex = 735
        Me.TextBox38.TabStop = False
        Me.TextBox38.Tag = "Period"
        Me.TextBox38.Text = "."
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(669, 119)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(10, 22)
        Me.TextBox24.TabIndex = 737
        Me.TextBox24.TabStop = False
        Me.TextBox24.Tag = "Period"
        Me.TextBox24.Text = "."
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(571, 120)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(44, 20)
        Me.TextBox37.TabIndex = 710
        Me.TextBox37.TabStop = False
        Me.TextBox37.Tag = "octet1"
        '
        'TextBox29
        '
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(615, 119)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(10, 22)
        Me.TextBox29.TabIndex = 736
        Me.TextBox29.TabStop = False
        Me.TextBox29.Tag = "Period"
        Me.TextBox29.Text = "."
        '
        'STL22
        '
        Me.STL22.Location = New System.Drawing.Point(733, 120)
        Me.STL22.Name = "STL22"
        Me.STL22.Size = New System.Drawing.Size(44, 20)
        Me.STL22.TabIndex = 713
        '
        'STL12
        '
        Me.STL12.Location = New System.Drawing.Point(679, 120)
        Me.STL12.Name = "STL12"
        Me.STL12.Size = New System.Drawing.Size(44, 20)
        Me.STL12.TabIndex = 712
        Me.STL12.Tag = "octet3"
        '
        'STL02
        '
        Me.STL02.Location = New System.Drawing.Point(625, 120)
        Me.STL02.Name = "STL02"
        Me.STL02.Size = New System.Drawing.Size(44, 20)
        Me.STL02.TabIndex = 711
        Me.STL02.TabStop = False
        Me.STL02.Tag = "octet2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.U115)
        Me.GroupBox3.Controls.Add(Me.STL02)
        Me.GroupBox3.Controls.Add(Me.STB2)
        Me.GroupBox3.Controls.Add(Me.STL12)
        Me.GroupBox3.Controls.Add(Me.TextBox220)
        Me.GroupBox3.Controls.Add(Me.STL22)
        Me.GroupBox3.Controls.Add(Me.STB1)
        Me.GroupBox3.Controls.Add(Me.TextBox29)
        Me.GroupBox3.Controls.Add(Me.TextBox221)
        Me.GroupBox3.Controls.Add(Me.TextBox37)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.TextBox24)
        Me.GroupBox3.Controls.Add(Me.TextBox226)
        Me.GroupBox3.Controls.Add(Me.TextBox38)
        Me.GroupBox3.Controls.Add(Me.STN11)
        Me.GroupBox3.Controls.Add(Me.TextBox23)
        Me.GroupBox3.Controls.Add(Me.U114)
        Me.GroupBox3.Controls.Add(Me.TextBox40)
        Me.GroupBox3.Controls.Add(Me.TextBox168)
        Me.GroupBox3.Controls.Add(Me.TextBox22)
        Me.GroupBox3.Controls.Add(Me.U113)
        Me.GroupBox3.Controls.Add(Me.TextBox41)
        Me.GroupBox3.Controls.Add(Me.STN00)
        Me.GroupBox3.Controls.Add(Me.STB22)
        Me.GroupBox3.Controls.Add(Me.STF12)
        Me.GroupBox3.Controls.Add(Me.STN10)
        Me.GroupBox3.Controls.Add(Me.STB02)
        Me.GroupBox3.Controls.Add(Me.TextBox238)
        Me.GroupBox3.Controls.Add(Me.STF02)
        Me.GroupBox3.Controls.Add(Me.TextBox161)
        Me.GroupBox3.Controls.Add(Me.STB12)
        Me.GroupBox3.Controls.Add(Me.U103)
        Me.GroupBox3.Controls.Add(Me.STF22)
        Me.GroupBox3.Controls.Add(Me.TextBox160)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.U100)
        Me.GroupBox3.Controls.Add(Me.TextBox46)
        Me.GroupBox3.Controls.Add(Me.TextBox156)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.TextBox241)
        Me.GroupBox3.Controls.Add(Me.TextBox47)
        Me.GroupBox3.Controls.Add(Me.TextBox155)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox242)
        Me.GroupBox3.Controls.Add(Me.TextBox48)
        Me.GroupBox3.Controls.Add(Me.STF20)
        Me.GroupBox3.Controls.Add(Me.STN20)
        Me.GroupBox3.Controls.Add(Me.TextBox243)
        Me.GroupBox3.Controls.Add(Me.TextBox52)
        Me.GroupBox3.Controls.Add(Me.STF00)
        Me.GroupBox3.Controls.Add(Me.TextBox183)
        Me.GroupBox3.Controls.Add(Me.U111)
        Me.GroupBox3.Controls.Add(Me.STN12)
        Me.GroupBox3.Controls.Add(Me.STF10)
        Me.GroupBox3.Controls.Add(Me.STS20)
        Me.GroupBox3.Controls.Add(Me.U110)
        Me.GroupBox3.Controls.Add(Me.STN02)
        Me.GroupBox3.Controls.Add(Me.TextBox151)
        Me.GroupBox3.Controls.Add(Me.STS00)
        Me.GroupBox3.Controls.Add(Me.U112)
        Me.GroupBox3.Controls.Add(Me.STN22)
        Me.GroupBox3.Controls.Add(Me.TextBox150)
        Me.GroupBox3.Controls.Add(Me.STS10)
        Me.GroupBox3.Controls.Add(Me.TextBox247)
        Me.GroupBox3.Controls.Add(Me.TextBox60)
        Me.GroupBox3.Controls.Add(Me.TextBox145)
        Me.GroupBox3.Controls.Add(Me.TextBox175)
        Me.GroupBox3.Controls.Add(Me.TextBox248)
        Me.GroupBox3.Controls.Add(Me.TextBox61)
        Me.GroupBox3.Controls.Add(Me.TextBox140)
        Me.GroupBox3.Controls.Add(Me.TextBox174)
        Me.GroupBox3.Controls.Add(Me.TextBox249)
        Me.GroupBox3.Controls.Add(Me.TextBox66)
        Me.GroupBox3.Controls.Add(Me.STL20)
        Me.GroupBox3.Controls.Add(Me.TextBox169)
        Me.GroupBox3.Controls.Add(Me.TextBox250)
        Me.GroupBox3.Controls.Add(Me.TextBox67)
        Me.GroupBox3.Controls.Add(Me.STL00)
        Me.GroupBox3.Controls.Add(Me.TextBox192)
        Me.GroupBox3.Controls.Add(Me.U108)
        Me.GroupBox3.Controls.Add(Me.STB11)
    End Sub

End Class
