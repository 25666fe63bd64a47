Partial Public Class form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.GroupBox3.Controls.Add(Me.STL10)
        Me.GroupBox3.Controls.Add(Me.STS21)
        Me.GroupBox3.Controls.Add(Me.U107)
        Me.GroupBox3.Controls.Add(Me.STB01)
        Me.GroupBox3.Controls.Add(Me.TextBox132)
        Me.GroupBox3.Controls.Add(Me.STS01)
        Me.GroupBox3.Controls.Add(Me.U109)
        Me.GroupBox3.Controls.Add(Me.STB21)
        Me.GroupBox3.Controls.Add(Me.TextBox131)
        Me.GroupBox3.Controls.Add(Me.STS11)
        Me.GroupBox3.Controls.Add(Me.TextBox254)
        Me.GroupBox3.Controls.Add(Me.TextBox75)
        Me.GroupBox3.Controls.Add(Me.TextBox126)
        Me.GroupBox3.Controls.Add(Me.TextBox188)
        Me.GroupBox3.Controls.Add(Me.TextBox255)
        Me.GroupBox3.Controls.Add(Me.TextBox76)
        Me.GroupBox3.Controls.Add(Me.TextBox125)
        Me.GroupBox3.Controls.Add(Me.TextBox187)
        Me.GroupBox3.Controls.Add(Me.TextBox256)
        Me.GroupBox3.Controls.Add(Me.TextBox77)
        Me.GroupBox3.Controls.Add(Me.STB20)
        Me.GroupBox3.Controls.Add(Me.TextBox186)
        Me.GroupBox3.Controls.Add(Me.TextBox257)
        Me.GroupBox3.Controls.Add(Me.TextBox78)
        Me.GroupBox3.Controls.Add(Me.STB00)
        Me.GroupBox3.Controls.Add(Me.TextBox210)
        Me.GroupBox3.Controls.Add(Me.U105)
        Me.GroupBox3.Controls.Add(Me.STL11)
        Me.GroupBox3.Controls.Add(Me.STB10)
        Me.GroupBox3.Controls.Add(Me.STS22)
        Me.GroupBox3.Controls.Add(Me.U104)
        Me.GroupBox3.Controls.Add(Me.STL01)
        Me.GroupBox3.Controls.Add(Me.TextBox118)
        Me.GroupBox3.Controls.Add(Me.STS02)
        Me.GroupBox3.Controls.Add(Me.U106)
        Me.GroupBox3.Controls.Add(Me.STL21)
        Me.GroupBox3.Controls.Add(Me.TextBox117)
        Me.GroupBox3.Controls.Add(Me.STS12)
        Me.GroupBox3.Controls.Add(Me.TextBox261)
        Me.GroupBox3.Controls.Add(Me.TextBox82)
        Me.GroupBox3.Controls.Add(Me.TextBox116)
        Me.GroupBox3.Controls.Add(Me.TextBox198)
        Me.GroupBox3.Controls.Add(Me.TextBox262)
        Me.GroupBox3.Controls.Add(Me.TextBox83)
        Me.GroupBox3.Controls.Add(Me.STB0)
        Me.GroupBox3.Controls.Add(Me.TextBox197)
        Me.GroupBox3.Controls.Add(Me.TextBox263)
        Me.GroupBox3.Controls.Add(Me.TextBox84)
        Me.GroupBox3.Controls.Add(Me.TextBox114)
        Me.GroupBox3.Controls.Add(Me.TextBox196)
        Me.GroupBox3.Controls.Add(Me.TextBox264)
        Me.GroupBox3.Controls.Add(Me.TextBox88)
        Me.GroupBox3.Controls.Add(Me.STN21)
        Me.GroupBox3.Controls.Add(Me.STSF0)
        Me.GroupBox3.Controls.Add(Me.U102)
        Me.GroupBox3.Controls.Add(Me.STF11)
        Me.GroupBox3.Controls.Add(Me.STN01)
        Me.GroupBox3.Controls.Add(Me.STSF1)
        Me.GroupBox3.Controls.Add(Me.U101)
        Me.GroupBox3.Controls.Add(Me.STF01)
        Me.GroupBox3.Controls.Add(Me.TextBox103)
        Me.GroupBox3.Controls.Add(Me.STSF2)
        Me.GroupBox3.Controls.Add(Me.TextBox267)
        Me.GroupBox3.Controls.Add(Me.STF21)
        Me.GroupBox3.Controls.Add(Me.TextBox102)
        Me.GroupBox3.Controls.Add(Me.box3Label0)
        Me.GroupBox3.Controls.Add(Me.box3Label2)
        Me.GroupBox3.Controls.Add(Me.TextBox96)
        Me.GroupBox3.Controls.Add(Me.TextBox97)
        Me.GroupBox3.Controls.Add(Me.box3Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 525)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1308, 156)
        Me.GroupBox3.TabIndex = 809
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Branch ..."
        '
        'WAN1
        '
        Me.WAN1.Location = New System.Drawing.Point(73, 86)
        Me.WAN1.Name = "WAN1"
        Me.WAN1.Size = New System.Drawing.Size(44, 20)
        Me.WAN1.TabIndex = 885
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 13)
        Me.Label22.TabIndex = 884
        Me.Label22.Text = "Subnet 1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 62)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 13)
        Me.Label23.TabIndex = 883
        Me.Label23.Text = "Subnet 0"
        '
        'TextBox228
        '
        Me.TextBox228.Location = New System.Drawing.Point(1243, 86)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(54, 20)
        Me.TextBox228.TabIndex = 882
        '
        'TextBox232
        '
        Me.TextBox232.Location = New System.Drawing.Point(1243, 57)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(54, 20)
        Me.TextBox232.TabIndex = 881
        '
        'TextBox234
        '
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox234.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox234.Location = New System.Drawing.Point(1168, 87)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.ReadOnly = True
        Me.TextBox234.Size = New System.Drawing.Size(10, 22)
        Me.TextBox234.TabIndex = 880
        Me.TextBox234.TabStop = False
        Me.TextBox234.Tag = "Period"
        Me.TextBox234.Text = "."
        '
        'TextBox237
        '
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox237.Location = New System.Drawing.Point(1114, 87)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.ReadOnly = True
        Me.TextBox237.Size = New System.Drawing.Size(10, 22)
        Me.TextBox237.TabIndex = 879
        Me.TextBox237.TabStop = False
        Me.TextBox237.Tag = "Period"
        Me.TextBox237.Text = "."
        '
        'TextBox239
        '
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox239.Location = New System.Drawing.Point(1060, 87)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.ReadOnly = True
        Me.TextBox239.Size = New System.Drawing.Size(10, 22)
        Me.TextBox239.TabIndex = 878
        Me.TextBox239.TabStop = False
        Me.TextBox239.Tag = "Period"
        Me.TextBox239.Text = "."
        '
        'WANS11
        '
        Me.WANS11.Location = New System.Drawing.Point(1124, 88)
        Me.WANS11.Name = "WANS11"
        Me.WANS11.Size = New System.Drawing.Size(44, 20)
        Me.WANS11.TabIndex = 876
        Me.WANS11.Tag = "subOctet3"
        '
        'WANS01
        '
        Me.WANS01.Location = New System.Drawing.Point(1070, 88)
        Me.WANS01.Name = "WANS01"
        Me.WANS01.Size = New System.Drawing.Size(44, 20)
        Me.WANS01.TabIndex = 875
        Me.WANS01.TabStop = False
        Me.WANS01.Tag = "subOctet2"
        '
        'WANS21
        '
        Me.WANS21.Location = New System.Drawing.Point(1178, 88)
        Me.WANS21.Name = "WANS21"
        Me.WANS21.Size = New System.Drawing.Size(44, 20)
        Me.WANS21.TabIndex = 877
        '
        'TextBox246
        '
        Me.TextBox246.Location = New System.Drawing.Point(1016, 88)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(44, 20)
        Me.TextBox246.TabIndex = 874
        Me.TextBox246.TabStop = False
        Me.TextBox246.Tag = "subOctet1"
        '
        'TextBox251
        '
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox251.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox251.Location = New System.Drawing.Point(1168, 56)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.ReadOnly = True
        Me.TextBox251.Size = New System.Drawing.Size(10, 22)
        Me.TextBox251.TabIndex = 873
        Me.TextBox251.TabStop = False
        Me.TextBox251.Tag = "Period"
        Me.TextBox251.Text = "."
        '
        'TextBox252
        '
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox252.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox252.Location = New System.Drawing.Point(1114, 56)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.ReadOnly = True
        Me.TextBox252.Size = New System.Drawing.Size(10, 22)
        Me.TextBox252.TabIndex = 872
        Me.TextBox252.TabStop = False
        Me.TextBox252.Tag = "Period"
        Me.TextBox252.Text = "."
        '
        'TextBox253
        '
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox253.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox253.Location = New System.Drawing.Point(1060, 56)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.ReadOnly = True
        Me.TextBox253.Size = New System.Drawing.Size(10, 22)
        Me.TextBox253.TabIndex = 871
        Me.TextBox253.TabStop = False
        Me.TextBox253.Tag = "Period"
        Me.TextBox253.Text = "."
        '
        'WANS10
        '
        Me.WANS10.Location = New System.Drawing.Point(1124, 57)
        Me.WANS10.Name = "WANS10"
        Me.WANS10.Size = New System.Drawing.Size(44, 20)
        Me.WANS10.TabIndex = 869
        Me.WANS10.Tag = "subOctet3"
        '
        'WANS00
        '
        Me.WANS00.Location = New System.Drawing.Point(1070, 57)
        Me.WANS00.Name = "WANS00"
        Me.WANS00.Size = New System.Drawing.Size(44, 20)
        Me.WANS00.TabIndex = 868
        Me.WANS00.TabStop = False
        Me.WANS00.Tag = "subOctet2"
        '
        'WANS20
        '
        Me.WANS20.Location = New System.Drawing.Point(1178, 57)
        Me.WANS20.Name = "WANS20"
        Me.WANS20.Size = New System.Drawing.Size(44, 20)
        Me.WANS20.TabIndex = 870
        '
        'TextBox265
        '
        Me.TextBox265.Location = New System.Drawing.Point(1016, 57)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(44, 20)
        Me.TextBox265.TabIndex = 867
        Me.TextBox265.TabStop = False
        Me.TextBox265.Tag = "subOctet1"
        '
        'WANN20
        '
        Me.WANN20.Location = New System.Drawing.Point(294, 59)
        Me.WANN20.Name = "WANN20"
        Me.WANN20.Size = New System.Drawing.Size(44, 20)
        Me.WANN20.TabIndex = 866
        '
        'TextBox271
        '
        Me.TextBox271.Location = New System.Drawing.Point(132, 58)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(44, 20)
        Me.TextBox271.TabIndex = 811
        Me.TextBox271.TabStop = False
        Me.TextBox271.Tag = "octet1"
        '
        'WANN00
        '
        Me.WANN00.Location = New System.Drawing.Point(186, 58)
        Me.WANN00.Name = "WANN00"
        Me.WANN00.Size = New System.Drawing.Size(44, 20)
        Me.WANN00.TabIndex = 812
        Me.WANN00.TabStop = False
        Me.WANN00.Tag = "octet2"
        '
        'WANN10
        '
        Me.WANN10.Location = New System.Drawing.Point(240, 58)
        Me.WANN10.Name = "WANN10"
        Me.WANN10.Size = New System.Drawing.Size(44, 20)
        Me.WANN10.TabIndex = 813
        Me.WANN10.Tag = "octet3"
        '
        'TextBox275
        '
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox275.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox275.Location = New System.Drawing.Point(176, 57)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.ReadOnly = True
        Me.TextBox275.Size = New System.Drawing.Size(10, 22)
        Me.TextBox275.TabIndex = 826
        Me.TextBox275.TabStop = False
        Me.TextBox275.Tag = "Period"
        Me.TextBox275.Text = "."
        '
        'TextBox276
        '
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox276.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox276.Location = New System.Drawing.Point(230, 57)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.ReadOnly = True
        Me.TextBox276.Size = New System.Drawing.Size(10, 22)
        Me.TextBox276.TabIndex = 827
        Me.TextBox276.TabStop = False
        Me.TextBox276.Tag = "Period"
        Me.TextBox276.Text = "."
        '
        'TextBox280
        '
        Me.TextBox280.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox280.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox280.Location = New System.Drawing.Point(284, 57)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.ReadOnly = True
        Me.TextBox280.Size = New System.Drawing.Size(10, 22)
        Me.TextBox280.TabIndex = 828
        Me.TextBox280.TabStop = False
        Me.TextBox280.Tag = "Period"
        Me.TextBox280.Text = "."
        '
        'TextBox281
        '
        Me.TextBox281.Location = New System.Drawing.Point(353, 58)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(44, 20)
        Me.TextBox281.TabIndex = 814
        Me.TextBox281.TabStop = False
        Me.TextBox281.Tag = "octet1"
        '
        'WANF20
        '
        Me.WANF20.Location = New System.Drawing.Point(515, 58)
        Me.WANF20.Name = "WANF20"
        Me.WANF20.Size = New System.Drawing.Size(44, 20)
        Me.WANF20.TabIndex = 817
        '
        'WANF00
        '
        Me.WANF00.Location = New System.Drawing.Point(407, 58)
        Me.WANF00.Name = "WANF00"
        Me.WANF00.Size = New System.Drawing.Size(44, 20)
        Me.WANF00.TabIndex = 815
        Me.WANF00.TabStop = False
        Me.WANF00.Tag = "octet2"
        '
        'WANF10
        '
        Me.WANF10.Location = New System.Drawing.Point(461, 58)
        Me.WANF10.Name = "WANF10"
        Me.WANF10.Size = New System.Drawing.Size(44, 20)
        Me.WANF10.TabIndex = 816
        Me.WANF10.Tag = "octet3"
        '
        'TextBox289
        '
        Me.TextBox289.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox289.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox289.Location = New System.Drawing.Point(397, 57)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.ReadOnly = True
        Me.TextBox289.Size = New System.Drawing.Size(10, 22)
        Me.TextBox289.TabIndex = 833
        Me.TextBox289.TabStop = False
        Me.TextBox289.Tag = "Period"
        Me.TextBox289.Text = "."
        '
        'TextBox294
        '
        Me.TextBox294.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox294.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox294.Location = New System.Drawing.Point(451, 57)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.ReadOnly = True
        Me.TextBox294.Size = New System.Drawing.Size(10, 22)
        Me.TextBox294.TabIndex = 835
        Me.TextBox294.TabStop = False
        Me.TextBox294.Tag = "Period"
        Me.TextBox294.Text = "."
        '
        'TextBox295
        '
        Me.TextBox295.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox295.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox295.Location = New System.Drawing.Point(505, 57)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.ReadOnly = True
        Me.TextBox295.Size = New System.Drawing.Size(10, 22)
        Me.TextBox295.TabIndex = 836
        Me.TextBox295.TabStop = False
        Me.TextBox295.Tag = "Period"
        Me.TextBox295.Text = "."
        '
        'TextBox296
        '
        Me.TextBox296.Location = New System.Drawing.Point(571, 58)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New System.Drawing.Size(44, 20)
        Me.TextBox296.TabIndex = 818
        Me.TextBox296.TabStop = False
        Me.TextBox296.Tag = "octet1"
        '
        'WANL20
        '
        Me.WANL20.Location = New System.Drawing.Point(733, 58)
        Me.WANL20.Name = "WANL20"
        Me.WANL20.Size = New System.Drawing.Size(44, 20)
        Me.WANL20.TabIndex = 821
        '
        'WANL00
        '
        Me.WANL00.Location = New System.Drawing.Point(625, 58)
        Me.WANL00.Name = "WANL00"
        Me.WANL00.Size = New System.Drawing.Size(44, 20)
        Me.WANL00.TabIndex = 819
        Me.WANL00.TabStop = False
        Me.WANL00.Tag = "octet2"
        '
        'WANL10
        '
        Me.WANL10.Location = New System.Drawing.Point(679, 58)
        Me.WANL10.Name = "WANL10"
        Me.WANL10.Size = New System.Drawing.Size(44, 20)
        Me.WANL10.TabIndex = 820
        Me.WANL10.Tag = "octet3"
        '
        'TextBox416
        '
        Me.TextBox416.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox416.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox416.Location = New System.Drawing.Point(615, 57)
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.ReadOnly = True
        Me.TextBox416.Size = New System.Drawing.Size(10, 22)
        Me.TextBox416.TabIndex = 843
        Me.TextBox416.TabStop = False
        Me.TextBox416.Tag = "Period"
        Me.TextBox416.Text = "."
        '
        'TextBox418
        '
        Me.TextBox418.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox418.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox418.Location = New System.Drawing.Point(669, 57)
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.ReadOnly = True
        Me.TextBox418.Size = New System.Drawing.Size(10, 22)
        Me.TextBox418.TabIndex = 844
        Me.TextBox418.TabStop = False
        Me.TextBox418.Tag = "Period"
        Me.TextBox418.Text = "."
        '
        'TextBox419
        '
        Me.TextBox419.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox419.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox419.Location = New System.Drawing.Point(946, 86)
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.ReadOnly = True
        Me.TextBox419.Size = New System.Drawing.Size(10, 22)
        Me.TextBox419.TabIndex = 865
        Me.TextBox419.TabStop = False
        Me.TextBox419.Tag = "Period"
        Me.TextBox419.Text = "."
        '
        'TextBox420
        '
        Me.TextBox420.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox420.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox420.Location = New System.Drawing.Point(723, 57)
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.ReadOnly = True
        Me.TextBox420.Size = New System.Drawing.Size(10, 22)
        Me.TextBox420.TabIndex = 847
        Me.TextBox420.TabStop = False
        Me.TextBox420.Tag = "Period"
        Me.TextBox420.Text = "."
        '
        'TextBox421
        '
        Me.TextBox421.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox421.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox421.Location = New System.Drawing.Point(892, 86)
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.ReadOnly = True
        Me.TextBox421.Size = New System.Drawing.Size(10, 22)
        Me.TextBox421.TabIndex = 864
        Me.TextBox421.TabStop = False
        Me.TextBox421.Tag = "Period"
        Me.TextBox421.Text = "."
        '
        'TextBox422
        '
        Me.TextBox422.Location = New System.Drawing.Point(794, 58)
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New System.Drawing.Size(44, 20)
        Me.TextBox422.TabIndex = 822
        Me.TextBox422.TabStop = False
        Me.TextBox422.Tag = "octet1"
        '
        'TextBox424
        '
        Me.TextBox424.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox424.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox424.Location = New System.Drawing.Point(838, 86)
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.ReadOnly = True
        Me.TextBox424.Size = New System.Drawing.Size(10, 22)
        Me.TextBox424.TabIndex = 863
        Me.TextBox424.TabStop = False
        Me.TextBox424.Tag = "Period"
        Me.TextBox424.Text = "."
        '
        'WANB20
        '
        Me.WANB20.Location = New System.Drawing.Point(956, 58)
        Me.WANB20.Name = "WANB20"
        Me.WANB20.Size = New System.Drawing.Size(44, 20)
        Me.WANB20.TabIndex = 825
        '
        'WANB11
        '
        Me.WANB11.Location = New System.Drawing.Point(902, 87)
        Me.WANB11.Name = "WANB11"
        Me.WANB11.Size = New System.Drawing.Size(44, 20)
        Me.WANB11.TabIndex = 849
        Me.WANB11.Tag = "octet3"
        '
        'WANB00
        '
        Me.WANB00.Location = New System.Drawing.Point(848, 58)
        Me.WANB00.Name = "WANB00"
        Me.WANB00.Size = New System.Drawing.Size(44, 20)
        Me.WANB00.TabIndex = 823
        Me.WANB00.TabStop = False
        Me.WANB00.Tag = "octet2"
        '
        'WANB01
        '
        Me.WANB01.Location = New System.Drawing.Point(848, 87)
        Me.WANB01.Name = "WANB01"
        Me.WANB01.Size = New System.Drawing.Size(44, 20)
        Me.WANB01.TabIndex = 848
        Me.WANB01.TabStop = False
        Me.WANB01.Tag = "octet2"
        '
        'WANB10
        '
        Me.WANB10.Location = New System.Drawing.Point(902, 58)
        Me.WANB10.Name = "WANB10"
        Me.WANB10.Size = New System.Drawing.Size(44, 20)
        Me.WANB10.TabIndex = 824
        Me.WANB10.Tag = "octet3"
        '
        'WANB21
        '
        Me.WANB21.Location = New System.Drawing.Point(956, 87)
        Me.WANB21.Name = "WANB21"
        Me.WANB21.Size = New System.Drawing.Size(44, 20)
        Me.WANB21.TabIndex = 850
        '
        'TextBox438
        '
        Me.TextBox438.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox438.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox438.Location = New System.Drawing.Point(838, 57)
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.ReadOnly = True
        Me.TextBox438.Size = New System.Drawing.Size(10, 22)
        Me.TextBox438.TabIndex = 851
        Me.TextBox438.TabStop = False
        Me.TextBox438.Tag = "Period"
        Me.TextBox438.Text = "."
        '
        'TextBox440
        '
        Me.TextBox440.Location = New System.Drawing.Point(794, 87)
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New System.Drawing.Size(44, 20)
        Me.TextBox440.TabIndex = 846
        Me.TextBox440.TabStop = False
        Me.TextBox440.Tag = "octet1"
        '
        'TextBox445
        '
        Me.TextBox445.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox445.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox445.Location = New System.Drawing.Point(892, 57)
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.ReadOnly = True
        Me.TextBox445.Size = New System.Drawing.Size(10, 22)
        Me.TextBox445.TabIndex = 852
        Me.TextBox445.TabStop = False
        Me.TextBox445.Tag = "Period"
        Me.TextBox445.Text = "."
        '
        'TextBox447
        '
        Me.TextBox447.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox447.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox447.Location = New System.Drawing.Point(723, 86)
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.ReadOnly = True
        Me.TextBox447.Size = New System.Drawing.Size(10, 22)
        Me.TextBox447.TabIndex = 862
        Me.TextBox447.TabStop = False
        Me.TextBox447.Tag = "Period"
        Me.TextBox447.Text = "."
        '
        'TextBox448
        '
        Me.TextBox448.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox448.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox448.Location = New System.Drawing.Point(946, 57)
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.ReadOnly = True
        Me.TextBox448.Size = New System.Drawing.Size(10, 22)
        Me.TextBox448.TabIndex = 853
        Me.TextBox448.TabStop = False
        Me.TextBox448.Tag = "Period"
        Me.TextBox448.Text = "."
        '
        'TextBox449
        '
        Me.TextBox449.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox449.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox449.Location = New System.Drawing.Point(669, 86)
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.ReadOnly = True
        Me.TextBox449.Size = New System.Drawing.Size(10, 22)
        Me.TextBox449.TabIndex = 861
        Me.TextBox449.TabStop = False
        Me.TextBox449.Tag = "Period"
        Me.TextBox449.Text = "."
        '
        'WAN0
        '
        Me.WAN0.Location = New System.Drawing.Point(73, 58)
        Me.WAN0.Name = "WAN0"
        Me.WAN0.Size = New System.Drawing.Size(44, 20)
        Me.WAN0.TabIndex = 810
        '
        'TextBox452
        '
        Me.TextBox452.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox452.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox452.Location = New System.Drawing.Point(615, 86)
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.ReadOnly = True
        Me.TextBox452.Size = New System.Drawing.Size(10, 22)
        Me.TextBox452.TabIndex = 860
        Me.TextBox452.TabStop = False
        Me.TextBox452.Tag = "Period"
        Me.TextBox452.Text = "."
        '
        'TextBox454
        '
        Me.TextBox454.Location = New System.Drawing.Point(132, 87)
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New System.Drawing.Size(44, 20)
        Me.TextBox454.TabIndex = 829
        Me.TextBox454.TabStop = False
        Me.TextBox454.Tag = "octet1"
        '
        'WANL11
        '
        Me.WANL11.Location = New System.Drawing.Point(679, 87)
        Me.WANL11.Name = "WANL11"
        Me.WANL11.Size = New System.Drawing.Size(44, 20)
        Me.WANL11.TabIndex = 842
        Me.WANL11.Tag = "octet3"
        '
        'WANN21
        '
        Me.WANN21.Location = New System.Drawing.Point(294, 87)
        Me.WANN21.Name = "WANN21"
        Me.WANN21.Size = New System.Drawing.Size(44, 20)
        Me.WANN21.TabIndex = 832
        '
        'WANL01
        '
        Me.WANL01.Location = New System.Drawing.Point(625, 87)
        Me.WANL01.Name = "WANL01"
        Me.WANL01.Size = New System.Drawing.Size(44, 20)
        Me.WANL01.TabIndex = 841
        Me.WANL01.TabStop = False
        Me.WANL01.Tag = "octet2"
        '
        'WANN01
        '
        Me.WANN01.Location = New System.Drawing.Point(186, 87)
        Me.WANN01.Name = "WANN01"
        Me.WANN01.Size = New System.Drawing.Size(44, 20)
        Me.WANN01.TabIndex = 830
        Me.WANN01.TabStop = False
        Me.WANN01.Tag = "octet2"
        '
        'WANL21
        '
        Me.WANL21.Location = New System.Drawing.Point(733, 87)
        Me.WANL21.Name = "WANL21"
        Me.WANL21.Size = New System.Drawing.Size(44, 20)
        Me.WANL21.TabIndex = 845
        '
        'WANN11
        '
        Me.WANN11.Location = New System.Drawing.Point(240, 87)
        Me.WANN11.Name = "WANN11"
        Me.WANN11.Size = New System.Drawing.Size(44, 20)
        Me.WANN11.TabIndex = 831
        Me.WANN11.Tag = "octet3"
        '
        'TextBox468
        '
        Me.TextBox468.Location = New System.Drawing.Point(571, 87)
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New System.Drawing.Size(44, 20)
        Me.TextBox468.TabIndex = 840
        Me.TextBox468.TabStop = False
        Me.TextBox468.Tag = "octet1"
        '
        'TextBox471
        '
        Me.TextBox471.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox471.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox471.Location = New System.Drawing.Point(176, 86)
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.ReadOnly = True
        Me.TextBox471.Size = New System.Drawing.Size(10, 22)
        Me.TextBox471.TabIndex = 854
        Me.TextBox471.TabStop = False
        Me.TextBox471.Tag = "Period"
        Me.TextBox471.Text = "."
        '
        'TextBox475
        '
        Me.TextBox475.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox475.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox475.Location = New System.Drawing.Point(505, 86)
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.ReadOnly = True
        Me.TextBox475.Size = New System.Drawing.Size(10, 22)
        Me.TextBox475.TabIndex = 859
        Me.TextBox475.TabStop = False
        Me.TextBox475.Tag = "Period"
        Me.TextBox475.Text = "."
        '
        'TextBox476
        '
        Me.TextBox476.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox476.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox476.Location = New System.Drawing.Point(230, 86)
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.ReadOnly = True
        Me.TextBox476.Size = New System.Drawing.Size(10, 22)
        Me.TextBox476.TabIndex = 855
        Me.TextBox476.TabStop = False
        Me.TextBox476.Tag = "Period"
        Me.TextBox476.Text = "."
        '
        'TextBox477
        '
        Me.TextBox477.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox477.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox477.Location = New System.Drawing.Point(451, 86)
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.ReadOnly = True
        Me.TextBox477.Size = New System.Drawing.Size(10, 22)
        Me.TextBox477.TabIndex = 858
        Me.TextBox477.TabStop = False
        Me.TextBox477.Tag = "Period"
        Me.TextBox477.Text = "."
        '
        'TextBox478
        '
        Me.TextBox478.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox478.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox478.Location = New System.Drawing.Point(284, 86)
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.ReadOnly = True
        Me.TextBox478.Size = New System.Drawing.Size(10, 22)
        Me.TextBox478.TabIndex = 856
        Me.TextBox478.TabStop = False
        Me.TextBox478.Tag = "Period"
        Me.TextBox478.Text = "."
        '
        'TextBox480
        '
        Me.TextBox480.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox480.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox480.Location = New System.Drawing.Point(397, 86)
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.ReadOnly = True
        Me.TextBox480.Size = New System.Drawing.Size(10, 22)
        Me.TextBox480.TabIndex = 857
        Me.TextBox480.TabStop = False
        Me.TextBox480.Tag = "Period"
        Me.TextBox480.Text = "."
        '
        'TextBox484
        '
        Me.TextBox484.Location = New System.Drawing.Point(353, 87)
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New System.Drawing.Size(44, 20)
        Me.TextBox484.TabIndex = 834
        Me.TextBox484.TabStop = False
        Me.TextBox484.Tag = "octet1"
        '
        'WANF11
        '
        Me.WANF11.Location = New System.Drawing.Point(461, 87)
        Me.WANF11.Name = "WANF11"
        Me.WANF11.Size = New System.Drawing.Size(44, 20)
        Me.WANF11.TabIndex = 838
        Me.WANF11.Tag = "octet3"
        '
        'WANF21
        '
        Me.WANF21.Location = New System.Drawing.Point(515, 87)
        Me.WANF21.Name = "WANF21"
        Me.WANF21.Size = New System.Drawing.Size(44, 20)
        Me.WANF21.TabIndex = 839
        '
        'WANF01
        '
        Me.WANF01.Location = New System.Drawing.Point(407, 87)
        Me.WANF01.Name = "WANF01"
        Me.WANF01.Size = New System.Drawing.Size(44, 20)
        Me.WANF01.TabIndex = 837
        Me.WANF01.TabStop = False
        Me.WANF01.Tag = "octet2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.U315)
        Me.GroupBox5.Controls.Add(Me.TextBox15)
        Me.GroupBox5.Controls.Add(Me.WANF01)
        Me.GroupBox5.Controls.Add(Me.TextBox16)
        Me.GroupBox5.Controls.Add(Me.WANF21)
        Me.GroupBox5.Controls.Add(Me.TextBox17)
        Me.GroupBox5.Controls.Add(Me.WANF11)
        Me.GroupBox5.Controls.Add(Me.U314)
        Me.GroupBox5.Controls.Add(Me.TextBox484)
        Me.GroupBox5.Controls.Add(Me.U313)
        Me.GroupBox5.Controls.Add(Me.TextBox480)
        Me.GroupBox5.Controls.Add(Me.TextBox478)
        Me.GroupBox5.Controls.Add(Me.TextBox42)
        Me.GroupBox5.Controls.Add(Me.TextBox477)
        Me.GroupBox5.Controls.Add(Me.U303)
        Me.GroupBox5.Controls.Add(Me.TextBox476)
        Me.GroupBox5.Controls.Add(Me.TextBox44)
        Me.GroupBox5.Controls.Add(Me.TextBox475)
        Me.GroupBox5.Controls.Add(Me.U301)
        Me.GroupBox5.Controls.Add(Me.TextBox471)
        Me.GroupBox5.Controls.Add(Me.U302)
        Me.GroupBox5.Controls.Add(Me.TextBox468)
        Me.GroupBox5.Controls.Add(Me.TextBox59)
        Me.GroupBox5.Controls.Add(Me.WANN11)
        Me.GroupBox5.Controls.Add(Me.TextBox68)
        Me.GroupBox5.Controls.Add(Me.WANL21)
        Me.GroupBox5.Controls.Add(Me.TextBox73)
        Me.GroupBox5.Controls.Add(Me.WANN01)
        Me.GroupBox5.Controls.Add(Me.TextBox74)
        Me.GroupBox5.Controls.Add(Me.WANL01)
        Me.GroupBox5.Controls.Add(Me.U306)
        Me.GroupBox5.Controls.Add(Me.WANN21)
        Me.GroupBox5.Controls.Add(Me.U304)
        Me.GroupBox5.Controls.Add(Me.WANL11)
        Me.GroupBox5.Controls.Add(Me.U305)
        Me.GroupBox5.Controls.Add(Me.TextBox454)
        Me.GroupBox5.Controls.Add(Me.TextBox89)
        Me.GroupBox5.Controls.Add(Me.TextBox452)
        Me.GroupBox5.Controls.Add(Me.TextBox90)
        Me.GroupBox5.Controls.Add(Me.WAN0)
        Me.GroupBox5.Controls.Add(Me.TextBox95)
        Me.GroupBox5.Controls.Add(Me.TextBox449)
        Me.GroupBox5.Controls.Add(Me.TextBox104)
        Me.GroupBox5.Controls.Add(Me.TextBox448)
        Me.GroupBox5.Controls.Add(Me.U309)
        Me.GroupBox5.Controls.Add(Me.TextBox447)
        Me.GroupBox5.Controls.Add(Me.U307)
        Me.GroupBox5.Controls.Add(Me.TextBox445)
        Me.GroupBox5.Controls.Add(Me.U308)
        Me.GroupBox5.Controls.Add(Me.TextBox440)
        Me.GroupBox5.Controls.Add(Me.TextBox119)
        Me.GroupBox5.Controls.Add(Me.TextBox438)
        Me.GroupBox5.Controls.Add(Me.TextBox120)
        Me.GroupBox5.Controls.Add(Me.WANB21)
        Me.GroupBox5.Controls.Add(Me.TextBox124)
        Me.GroupBox5.Controls.Add(Me.WANB10)
        Me.GroupBox5.Controls.Add(Me.TextBox133)
        Me.GroupBox5.Controls.Add(Me.WANB01)
        Me.GroupBox5.Controls.Add(Me.U312)
        Me.GroupBox5.Controls.Add(Me.WANB00)
        Me.GroupBox5.Controls.Add(Me.U310)
        Me.GroupBox5.Controls.Add(Me.WANB11)
        Me.GroupBox5.Controls.Add(Me.U311)
        Me.GroupBox5.Controls.Add(Me.WANB20)
        Me.GroupBox5.Controls.Add(Me.TextBox153)
        Me.GroupBox5.Controls.Add(Me.TextBox424)
        Me.GroupBox5.Controls.Add(Me.TextBox154)
        Me.GroupBox5.Controls.Add(Me.TextBox422)
        Me.GroupBox5.Controls.Add(Me.TextBox162)
        Me.GroupBox5.Controls.Add(Me.TextBox421)
        Me.GroupBox5.Controls.Add(Me.U300)
        Me.GroupBox5.Controls.Add(Me.TextBox420)
        Me.GroupBox5.Controls.Add(Me.WAN1)
        Me.GroupBox5.Controls.Add(Me.TextBox419)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TextBox418)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.TextBox416)
        Me.GroupBox5.Controls.Add(Me.TextBox228)
        Me.GroupBox5.Controls.Add(Me.WANL10)
        Me.GroupBox5.Controls.Add(Me.TextBox232)
        Me.GroupBox5.Controls.Add(Me.WANL00)
        Me.GroupBox5.Controls.Add(Me.TextBox234)
        Me.GroupBox5.Controls.Add(Me.WANL20)
        Me.GroupBox5.Controls.Add(Me.TextBox237)
        Me.GroupBox5.Controls.Add(Me.TextBox296)
        Me.GroupBox5.Controls.Add(Me.TextBox239)
        Me.GroupBox5.Controls.Add(Me.TextBox295)
        Me.GroupBox5.Controls.Add(Me.WANS11)
        Me.GroupBox5.Controls.Add(Me.TextBox294)
        Me.GroupBox5.Controls.Add(Me.WANS01)
        Me.GroupBox5.Controls.Add(Me.TextBox289)
        Me.GroupBox5.Controls.Add(Me.WANS21)
        Me.GroupBox5.Controls.Add(Me.WANF10)
        Me.GroupBox5.Controls.Add(Me.TextBox246)
        Me.GroupBox5.Controls.Add(Me.WANF00)
        Me.GroupBox5.Controls.Add(Me.TextBox251)
        Me.GroupBox5.Controls.Add(Me.WANF20)
        Me.GroupBox5.Controls.Add(Me.TextBox252)
        Me.GroupBox5.Controls.Add(Me.TextBox281)
        Me.GroupBox5.Controls.Add(Me.TextBox253)
        Me.GroupBox5.Controls.Add(Me.TextBox280)
        Me.GroupBox5.Controls.Add(Me.WANS10)
        Me.GroupBox5.Controls.Add(Me.TextBox276)
        Me.GroupBox5.Controls.Add(Me.WANS00)
        Me.GroupBox5.Controls.Add(Me.TextBox275)
        Me.GroupBox5.Controls.Add(Me.WANS20)
        Me.GroupBox5.Controls.Add(Me.WANN10)
        Me.GroupBox5.Controls.Add(Me.TextBox265)
        Me.GroupBox5.Controls.Add(Me.WANN00)
        Me.GroupBox5.Controls.Add(Me.WANN20)
        Me.GroupBox5.Controls.Add(Me.TextBox271)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 835)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1308, 124)
        Me.GroupBox5.TabIndex = 886
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "WANs"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 925
        Me.Label24.Text = "Using:"
        '
        'U315
        '
        Me.U315.Location = New System.Drawing.Point(1178, 19)
        Me.U315.Name = "U315"
        Me.U315.Size = New System.Drawing.Size(44, 20)
        Me.U315.TabIndex = 920
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(1168, 18)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(10, 22)
        Me.TextBox15.TabIndex = 923
        Me.TextBox15.TabStop = False
        Me.TextBox15.Tag = "Period"
        Me.TextBox15.Text = "."
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(1114, 18)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(10, 22)
        Me.TextBox16.TabIndex = 922
        Me.TextBox16.TabStop = False
        Me.TextBox16.Tag = "Period"
        Me.TextBox16.Text = "."
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(1060, 18)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(10, 22)
        Me.TextBox17.TabIndex = 921
        Me.TextBox17.TabStop = False
        Me.TextBox17.Tag = "Period"
        Me.TextBox17.Text = "."
        '
        'U314
        '
        Me.U314.Location = New System.Drawing.Point(1124, 19)
        Me.U314.Name = "U314"
        Me.U314.Size = New System.Drawing.Size(44, 20)
        Me.U314.TabIndex = 919
        Me.U314.Tag = "subOctet3"
        '
        'U313
        '
        Me.U313.Location = New System.Drawing.Point(1070, 19)
        Me.U313.Name = "U313"
        Me.U313.Size = New System.Drawing.Size(44, 20)
        Me.U313.TabIndex = 918
        Me.U313.TabStop = False
        Me.U313.Tag = "subOctet2"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(1016, 19)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(44, 20)
        Me.TextBox42.TabIndex = 917
        Me.TextBox42.TabStop = False
        Me.TextBox42.Tag = "subOctet1"
        '
        'U303
        '
        Me.U303.Location = New System.Drawing.Point(294, 21)
        Me.U303.Name = "U303"
        Me.U303.Size = New System.Drawing.Size(44, 20)
        Me.U303.TabIndex = 916
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(132, 20)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(44, 20)
        Me.TextBox44.TabIndex = 889
        Me.TextBox44.TabStop = False
        Me.TextBox44.Tag = "octet1"
        '
        'U301
        '
        Me.U301.Location = New System.Drawing.Point(186, 20)
        Me.U301.Name = "U301"
        Me.U301.Size = New System.Drawing.Size(44, 20)
        Me.U301.TabIndex = 890
        Me.U301.TabStop = False
        Me.U301.Tag = "octet2"
        '
        'U302
        '
        Me.U302.Location = New System.Drawing.Point(240, 20)
        Me.U302.Name = "U302"
        Me.U302.Size = New System.Drawing.Size(44, 20)
        Me.U302.TabIndex = 891
        Me.U302.Tag = "octet3"
        '
        'TextBox59
        '
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(176, 19)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(10, 22)
        Me.TextBox59.TabIndex = 904
        Me.TextBox59.TabStop = False
        Me.TextBox59.Tag = "Period"
        Me.TextBox59.Text = "."
        '
        'TextBox68
        '
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(230, 19)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(10, 22)
        Me.TextBox68.TabIndex = 905
        Me.TextBox68.TabStop = False
        Me.TextBox68.Tag = "Period"
        Me.TextBox68.Text = "."
        '
        'TextBox73
        '
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(284, 19)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(10, 22)
        Me.TextBox73.TabIndex = 906
        Me.TextBox73.TabStop = False
        Me.TextBox73.Tag = "Period"
        Me.TextBox73.Text = "."
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(353, 20)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(44, 20)
        Me.TextBox74.TabIndex = 892
        Me.TextBox74.TabStop = False
        Me.TextBox74.Tag = "octet1"
        '
        'U306
        '
        Me.U306.Location = New System.Drawing.Point(515, 20)
        Me.U306.Name = "U306"
        Me.U306.Size = New System.Drawing.Size(44, 20)
        Me.U306.TabIndex = 895
        '
        'U304
        '
        Me.U304.Location = New System.Drawing.Point(407, 20)
        Me.U304.Name = "U304"
        Me.U304.Size = New System.Drawing.Size(44, 20)
        Me.U304.TabIndex = 893
        Me.U304.TabStop = False
        Me.U304.Tag = "octet2"
        '
        'U305
        '
        Me.U305.Location = New System.Drawing.Point(461, 20)
        Me.U305.Name = "U305"
        Me.U305.Size = New System.Drawing.Size(44, 20)
        Me.U305.TabIndex = 894
        Me.U305.Tag = "octet3"
        '
        'TextBox89
        '
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(397, 19)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(10, 22)
        Me.TextBox89.TabIndex = 907
        Me.TextBox89.TabStop = False
        Me.TextBox89.Tag = "Period"
        Me.TextBox89.Text = "."
        '
        'TextBox90
        '
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
