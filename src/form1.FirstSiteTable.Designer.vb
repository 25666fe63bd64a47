Partial Public Class form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.GroupBox2.Controls.Add(Me.TextBox460)
        Me.GroupBox2.Controls.Add(Me.TextBox504)
        Me.GroupBox2.Controls.Add(Me.FTB00)
        Me.GroupBox2.Controls.Add(Me.TextBox503)
        Me.GroupBox2.Controls.Add(Me.U005)
        Me.GroupBox2.Controls.Add(Me.FTL11)
        Me.GroupBox2.Controls.Add(Me.FTB10)
        Me.GroupBox2.Controls.Add(Me.FTS22)
        Me.GroupBox2.Controls.Add(Me.U004)
        Me.GroupBox2.Controls.Add(Me.FTL01)
        Me.GroupBox2.Controls.Add(Me.TextBox465)
        Me.GroupBox2.Controls.Add(Me.FTS02)
        Me.GroupBox2.Controls.Add(Me.U006)
        Me.GroupBox2.Controls.Add(Me.FTL21)
        Me.GroupBox2.Controls.Add(Me.TextBox467)
        Me.GroupBox2.Controls.Add(Me.FTS12)
        Me.GroupBox2.Controls.Add(Me.U098)
        Me.GroupBox2.Controls.Add(Me.TextBox496)
        Me.GroupBox2.Controls.Add(Me.TextBox469)
        Me.GroupBox2.Controls.Add(Me.TextBox495)
        Me.GroupBox2.Controls.Add(Me.TextBox470)
        Me.GroupBox2.Controls.Add(Me.TextBox494)
        Me.GroupBox2.Controls.Add(Me.FTB0)
        Me.GroupBox2.Controls.Add(Me.TextBox493)
        Me.GroupBox2.Controls.Add(Me.TextBox472)
        Me.GroupBox2.Controls.Add(Me.TextBox492)
        Me.GroupBox2.Controls.Add(Me.TextBox473)
        Me.GroupBox2.Controls.Add(Me.TextBox491)
        Me.GroupBox2.Controls.Add(Me.TextBox474)
        Me.GroupBox2.Controls.Add(Me.TextBox490)
        Me.GroupBox2.Controls.Add(Me.FTN21)
        Me.GroupBox2.Controls.Add(Me.FTSF0)
        Me.GroupBox2.Controls.Add(Me.U002)
        Me.GroupBox2.Controls.Add(Me.FTF11)
        Me.GroupBox2.Controls.Add(Me.FTN02)
        Me.GroupBox2.Controls.Add(Me.FTSF1)
        Me.GroupBox2.Controls.Add(Me.U001)
        Me.GroupBox2.Controls.Add(Me.FTF01)
        Me.GroupBox2.Controls.Add(Me.TextBox479)
        Me.GroupBox2.Controls.Add(Me.FTSF2)
        Me.GroupBox2.Controls.Add(Me.U099)
        Me.GroupBox2.Controls.Add(Me.FTF21)
        Me.GroupBox2.Controls.Add(Me.TextBox481)
        Me.GroupBox2.Controls.Add(Me.box2Label0)
        Me.GroupBox2.Controls.Add(Me.box2Label2)
        Me.GroupBox2.Controls.Add(Me.TextBox483)
        Me.GroupBox2.Controls.Add(Me.TextBox482)
        Me.GroupBox2.Controls.Add(Me.box2Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 367)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1309, 151)
        Me.GroupBox2.TabIndex = 505
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Branch ..."
        '
        'U000
        '
        Me.U000.Location = New System.Drawing.Point(74, 19)
        Me.U000.Name = "U000"
        Me.U000.Size = New System.Drawing.Size(44, 20)
        Me.U000.TabIndex = 922
        '
        'FTB2
        '
        Me.FTB2.Location = New System.Drawing.Point(74, 118)
        Me.FTB2.Name = "FTB2"
        Me.FTB2.Size = New System.Drawing.Size(44, 20)
        Me.FTB2.TabIndex = 960
        '
        'FTL02
        '
        Me.FTL02.Location = New System.Drawing.Point(626, 119)
        Me.FTL02.Name = "FTL02"
        Me.FTL02.Size = New System.Drawing.Size(44, 20)
        Me.FTL02.TabIndex = 863
        Me.FTL02.TabStop = False
        Me.FTL02.Tag = "octet2"
        '
        'FTL12
        '
        Me.FTL12.Location = New System.Drawing.Point(680, 119)
        Me.FTL12.Name = "FTL12"
        Me.FTL12.Size = New System.Drawing.Size(44, 20)
        Me.FTL12.TabIndex = 864
        Me.FTL12.Tag = "octet3"
        '
        'TextBox233
        '
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox233.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox233.Location = New System.Drawing.Point(1169, 17)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.ReadOnly = True
        Me.TextBox233.Size = New System.Drawing.Size(10, 22)
        Me.TextBox233.TabIndex = 957
        Me.TextBox233.TabStop = False
        Me.TextBox233.Tag = "Period"
        Me.TextBox233.Text = "."
        '
        'FTL22
        '
        Me.FTL22.Location = New System.Drawing.Point(734, 119)
        Me.FTL22.Name = "FTL22"
        Me.FTL22.Size = New System.Drawing.Size(44, 20)
        Me.FTL22.TabIndex = 865
        '
        'FTB1
        '
        Me.FTB1.Location = New System.Drawing.Point(74, 90)
        Me.FTB1.Name = "FTB1"
        Me.FTB1.Size = New System.Drawing.Size(44, 20)
        Me.FTB1.TabIndex = 959
        '
        'TextBox553
        '
        Me.TextBox553.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox553.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox553.Location = New System.Drawing.Point(616, 118)
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.ReadOnly = True
        Me.TextBox553.Size = New System.Drawing.Size(10, 22)
        Me.TextBox553.TabIndex = 888
        Me.TextBox553.TabStop = False
        Me.TextBox553.Tag = "Period"
        Me.TextBox553.Text = "."
        '
        'TextBox235
        '
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox235.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox235.Location = New System.Drawing.Point(1115, 17)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.ReadOnly = True
        Me.TextBox235.Size = New System.Drawing.Size(10, 22)
        Me.TextBox235.TabIndex = 956
        Me.TextBox235.TabStop = False
        Me.TextBox235.Tag = "Period"
        Me.TextBox235.Text = "."
        '
        'TextBox552
        '
        Me.TextBox552.Location = New System.Drawing.Point(572, 119)
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.Size = New System.Drawing.Size(44, 20)
        Me.TextBox552.TabIndex = 862
        Me.TextBox552.TabStop = False
        Me.TextBox552.Tag = "octet1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 13)
        Me.Label21.TabIndex = 958
        Me.Label21.Text = "Using:"
        '
        'TextBox551
        '
        Me.TextBox551.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox551.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox551.Location = New System.Drawing.Point(670, 118)
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.ReadOnly = True
        Me.TextBox551.Size = New System.Drawing.Size(10, 22)
        Me.TextBox551.TabIndex = 889
        Me.TextBox551.TabStop = False
        Me.TextBox551.Tag = "Period"
        Me.TextBox551.Text = "."
        '
        'TextBox236
        '
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox236.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox236.Location = New System.Drawing.Point(1061, 17)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.ReadOnly = True
        Me.TextBox236.Size = New System.Drawing.Size(10, 22)
        Me.TextBox236.TabIndex = 955
        Me.TextBox236.TabStop = False
        Me.TextBox236.Tag = "Period"
        Me.TextBox236.Text = "."
        '
        'TextBox550
        '
        Me.TextBox550.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox550.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox550.Location = New System.Drawing.Point(506, 118)
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.ReadOnly = True
        Me.TextBox550.Size = New System.Drawing.Size(10, 22)
        Me.TextBox550.TabIndex = 887
        Me.TextBox550.TabStop = False
        Me.TextBox550.Tag = "Period"
        Me.TextBox550.Text = "."
        '
        'FTN11
        '
        Me.FTN11.Location = New System.Drawing.Point(241, 90)
        Me.FTN11.Name = "FTN11"
        Me.FTN11.Size = New System.Drawing.Size(44, 20)
        Me.FTN11.TabIndex = 831
        Me.FTN11.Tag = "octet3"
        '
        'TextBox549
        '
        Me.TextBox549.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox549.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox549.Location = New System.Drawing.Point(724, 118)
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.ReadOnly = True
        Me.TextBox549.Size = New System.Drawing.Size(10, 22)
        Me.TextBox549.TabIndex = 890
        Me.TextBox549.TabStop = False
        Me.TextBox549.Tag = "Period"
        Me.TextBox549.Text = "."
        '
        'U014
        '
        Me.U014.Location = New System.Drawing.Point(1125, 18)
        Me.U014.Name = "U014"
        Me.U014.Size = New System.Drawing.Size(44, 20)
        Me.U014.TabIndex = 953
        Me.U014.Tag = "subOctet3"
        '
        'TextBox548
        '
        Me.TextBox548.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox548.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox548.Location = New System.Drawing.Point(452, 118)
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.ReadOnly = True
        Me.TextBox548.Size = New System.Drawing.Size(10, 22)
        Me.TextBox548.TabIndex = 886
        Me.TextBox548.TabStop = False
        Me.TextBox548.Tag = "Period"
        Me.TextBox548.Text = "."
        '
        'TextBox417
        '
        Me.TextBox417.Location = New System.Drawing.Point(133, 61)
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New System.Drawing.Size(44, 20)
        Me.TextBox417.TabIndex = 811
        Me.TextBox417.TabStop = False
        Me.TextBox417.Tag = "octet1"
        '
        'TextBox547
        '
        Me.TextBox547.Location = New System.Drawing.Point(795, 119)
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New System.Drawing.Size(44, 20)
        Me.TextBox547.TabIndex = 866
        Me.TextBox547.TabStop = False
        Me.TextBox547.Tag = "octet1"
        '
        'U013
        '
        Me.U013.Location = New System.Drawing.Point(1071, 18)
        Me.U013.Name = "U013"
        Me.U013.Size = New System.Drawing.Size(44, 20)
        Me.U013.TabIndex = 952
        Me.U013.TabStop = False
        Me.U013.Tag = "subOctet2"
        '
        'TextBox546
        '
        Me.TextBox546.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox546.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox546.Location = New System.Drawing.Point(398, 118)
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.ReadOnly = True
        Me.TextBox546.Size = New System.Drawing.Size(10, 22)
        Me.TextBox546.TabIndex = 885
        Me.TextBox546.TabStop = False
        Me.TextBox546.Tag = "Period"
        Me.TextBox546.Text = "."
        '
        'FTN00
        '
        Me.FTN00.Location = New System.Drawing.Point(187, 61)
        Me.FTN00.Name = "FTN00"
        Me.FTN00.Size = New System.Drawing.Size(44, 20)
        Me.FTN00.TabIndex = 812
        Me.FTN00.TabStop = False
        Me.FTN00.Tag = "octet2"
        '
        'FTB22
        '
        Me.FTB22.Location = New System.Drawing.Point(957, 119)
        Me.FTB22.Name = "FTB22"
        Me.FTB22.Size = New System.Drawing.Size(44, 20)
        Me.FTB22.TabIndex = 869
        '
        'U015
        '
        Me.U015.Location = New System.Drawing.Point(1179, 18)
        Me.U015.Name = "U015"
        Me.U015.Size = New System.Drawing.Size(44, 20)
        Me.U015.TabIndex = 954
        '
        'FTF12
        '
        Me.FTF12.Location = New System.Drawing.Point(462, 119)
        Me.FTF12.Name = "FTF12"
        Me.FTF12.Size = New System.Drawing.Size(44, 20)
        Me.FTF12.TabIndex = 860
        Me.FTF12.Tag = "octet3"
        '
        'FTN10
        '
        Me.FTN10.Location = New System.Drawing.Point(241, 61)
        Me.FTN10.Name = "FTN10"
        Me.FTN10.Size = New System.Drawing.Size(44, 20)
        Me.FTN10.TabIndex = 813
        Me.FTN10.Tag = "octet3"
        '
        'FTB02
        '
        Me.FTB02.Location = New System.Drawing.Point(849, 119)
        Me.FTB02.Name = "FTB02"
        Me.FTB02.Size = New System.Drawing.Size(44, 20)
        Me.FTB02.TabIndex = 867
        Me.FTB02.TabStop = False
        Me.FTB02.Tag = "octet2"
        '
        'U095
        '
        Me.U095.Location = New System.Drawing.Point(1017, 18)
        Me.U095.Name = "U095"
        Me.U095.Size = New System.Drawing.Size(44, 20)
        Me.U095.TabIndex = 951
        Me.U095.TabStop = False
        Me.U095.Tag = "subOctet1"
        '
        'FTF02
        '
        Me.FTF02.Location = New System.Drawing.Point(408, 119)
        Me.FTF02.Name = "FTF02"
        Me.FTF02.Size = New System.Drawing.Size(44, 20)
        Me.FTF02.TabIndex = 859
        Me.FTF02.TabStop = False
        Me.FTF02.Tag = "octet2"
        '
        'TextBox423
        '
        Me.TextBox423.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox423.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox423.Location = New System.Drawing.Point(177, 60)
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.ReadOnly = True
        Me.TextBox423.Size = New System.Drawing.Size(10, 22)
        Me.TextBox423.TabIndex = 826
        Me.TextBox423.TabStop = False
        Me.TextBox423.Tag = "Period"
        Me.TextBox423.Text = "."
        '
        'FTB12
        '
        Me.FTB12.Location = New System.Drawing.Point(903, 119)
        Me.FTB12.Name = "FTB12"
        Me.FTB12.Size = New System.Drawing.Size(44, 20)
        Me.FTB12.TabIndex = 868
        Me.FTB12.Tag = "octet3"
        '
        'U003
        '
        Me.U003.Location = New System.Drawing.Point(295, 20)
        Me.U003.Name = "U003"
        Me.U003.Size = New System.Drawing.Size(44, 20)
        Me.U003.TabIndex = 950
        '
        'FTF22
        '
        Me.FTF22.Location = New System.Drawing.Point(516, 119)
        Me.FTF22.Name = "FTF22"
        Me.FTF22.Size = New System.Drawing.Size(44, 20)
        Me.FTF22.TabIndex = 861
        '
        'TextBox425
        '
        Me.TextBox425.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox425.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox425.Location = New System.Drawing.Point(231, 60)
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.ReadOnly = True
        Me.TextBox425.Size = New System.Drawing.Size(10, 22)
        Me.TextBox425.TabIndex = 827
        Me.TextBox425.TabStop = False
        Me.TextBox425.Tag = "Period"
        Me.TextBox425.Text = "."
        '
        'TextBox539
        '
        Me.TextBox539.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox539.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox539.Location = New System.Drawing.Point(839, 118)
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.ReadOnly = True
        Me.TextBox539.Size = New System.Drawing.Size(10, 22)
        Me.TextBox539.TabIndex = 891
        Me.TextBox539.TabStop = False
        Me.TextBox539.Tag = "Period"
        Me.TextBox539.Text = "."
        '
        'TextBox538
        '
        Me.TextBox538.Location = New System.Drawing.Point(354, 119)
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.Size = New System.Drawing.Size(44, 20)
        Me.TextBox538.TabIndex = 858
        Me.TextBox538.TabStop = False
        Me.TextBox538.Tag = "octet1"
        '
        'TextBox427
        '
        Me.TextBox427.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox427.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox427.Location = New System.Drawing.Point(285, 60)
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.ReadOnly = True
        Me.TextBox427.Size = New System.Drawing.Size(10, 22)
        Me.TextBox427.TabIndex = 828
        Me.TextBox427.TabStop = False
        Me.TextBox427.Tag = "Period"
        Me.TextBox427.Text = "."
        '
        'TextBox537
        '
        Me.TextBox537.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox537.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox537.Location = New System.Drawing.Point(893, 118)
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.ReadOnly = True
        Me.TextBox537.Size = New System.Drawing.Size(10, 22)
        Me.TextBox537.TabIndex = 892
        Me.TextBox537.TabStop = False
        Me.TextBox537.Tag = "Period"
        Me.TextBox537.Text = "."
        '
        'TextBox428
        '
        Me.TextBox428.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox428.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox428.Location = New System.Drawing.Point(947, 18)
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.ReadOnly = True
        Me.TextBox428.Size = New System.Drawing.Size(10, 22)
        Me.TextBox428.TabIndex = 949
        Me.TextBox428.TabStop = False
        Me.TextBox428.Tag = "Period"
        Me.TextBox428.Text = "."
        '
        'TextBox536
        '
        Me.TextBox536.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox536.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox536.Location = New System.Drawing.Point(285, 118)
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.ReadOnly = True
        Me.TextBox536.Size = New System.Drawing.Size(10, 22)
        Me.TextBox536.TabIndex = 884
        Me.TextBox536.TabStop = False
        Me.TextBox536.Tag = "Period"
        Me.TextBox536.Text = "."
        '
        'TextBox429
        '
        Me.TextBox429.Location = New System.Drawing.Point(354, 61)
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New System.Drawing.Size(44, 20)
        Me.TextBox429.TabIndex = 814
        Me.TextBox429.TabStop = False
        Me.TextBox429.Tag = "octet1"
        '
        'TextBox535
        '
        Me.TextBox535.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox535.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox535.Location = New System.Drawing.Point(947, 118)
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.ReadOnly = True
        Me.TextBox535.Size = New System.Drawing.Size(10, 22)
        Me.TextBox535.TabIndex = 893
        Me.TextBox535.TabStop = False
        Me.TextBox535.Tag = "Period"
        Me.TextBox535.Text = "."
        '
        'TextBox430
        '
        Me.TextBox430.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox430.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox430.Location = New System.Drawing.Point(893, 18)
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.ReadOnly = True
        Me.TextBox430.Size = New System.Drawing.Size(10, 22)
        Me.TextBox430.TabIndex = 948
        Me.TextBox430.TabStop = False
        Me.TextBox430.Tag = "Period"
        Me.TextBox430.Text = "."
        '
        'TextBox534
        '
        Me.TextBox534.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox534.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox534.Location = New System.Drawing.Point(231, 118)
        Me.TextBox534.Name = "TextBox534"
        Me.TextBox534.ReadOnly = True
        Me.TextBox534.Size = New System.Drawing.Size(10, 22)
        Me.TextBox534.TabIndex = 883
        Me.TextBox534.TabStop = False
        Me.TextBox534.Tag = "Period"
        Me.TextBox534.Text = "."
        '
        'FTF20
        '
        Me.FTF20.Location = New System.Drawing.Point(516, 61)
        Me.FTF20.Name = "FTF20"
        Me.FTF20.Size = New System.Drawing.Size(44, 20)
        Me.FTF20.TabIndex = 817
        '
        'FTN20
        '
        Me.FTN20.Location = New System.Drawing.Point(295, 62)
        Me.FTN20.Name = "FTN20"
        Me.FTN20.Size = New System.Drawing.Size(44, 20)
        Me.FTN20.TabIndex = 894
        '
        'TextBox432
        '
        Me.TextBox432.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox432.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox432.Location = New System.Drawing.Point(839, 18)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.ReadOnly = True
        Me.TextBox432.Size = New System.Drawing.Size(10, 22)
        Me.TextBox432.TabIndex = 947
        Me.TextBox432.TabStop = False
        Me.TextBox432.Tag = "Period"
        Me.TextBox432.Text = "."
        '
        'TextBox532
        '
        Me.TextBox532.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox532.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox532.Location = New System.Drawing.Point(177, 118)
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.ReadOnly = True
        Me.TextBox532.Size = New System.Drawing.Size(10, 22)
        Me.TextBox532.TabIndex = 882
        Me.TextBox532.TabStop = False
        Me.TextBox532.Tag = "Period"
        Me.TextBox532.Text = "."
        '
        'FTF00
        '
        Me.FTF00.Location = New System.Drawing.Point(408, 61)
        Me.FTF00.Name = "FTF00"
        Me.FTF00.Size = New System.Drawing.Size(44, 20)
        Me.FTF00.TabIndex = 815
        Me.FTF00.TabStop = False
        Me.FTF00.Tag = "octet2"
        '
        'TextBox531
        '
        Me.TextBox531.Location = New System.Drawing.Point(1017, 60)
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.Size = New System.Drawing.Size(44, 20)
        Me.TextBox531.TabIndex = 895
        Me.TextBox531.TabStop = False
        Me.TextBox531.Tag = "subOctet1"
        '
        'U011
        '
        Me.U011.Location = New System.Drawing.Point(903, 19)
        Me.U011.Name = "U011"
        Me.U011.Size = New System.Drawing.Size(44, 20)
        Me.U011.TabIndex = 936
        Me.U011.Tag = "octet3"
        '
        'FTN12
        '
        Me.FTN12.Location = New System.Drawing.Point(241, 119)
        Me.FTN12.Name = "FTN12"
        Me.FTN12.Size = New System.Drawing.Size(44, 20)
        Me.FTN12.TabIndex = 854
        Me.FTN12.Tag = "octet3"
        '
        'FTF10
        '
        Me.FTF10.Location = New System.Drawing.Point(462, 61)
        Me.FTF10.Name = "FTF10"
        Me.FTF10.Size = New System.Drawing.Size(44, 20)
        Me.FTF10.TabIndex = 816
        Me.FTF10.Tag = "octet3"
        '
        'FTS20
        '
        Me.FTS20.Location = New System.Drawing.Point(1179, 60)
        Me.FTS20.Name = "FTS20"
        Me.FTS20.Size = New System.Drawing.Size(44, 20)
        Me.FTS20.TabIndex = 898
        '
        'U010
        '
        Me.U010.Location = New System.Drawing.Point(849, 19)
        Me.U010.Name = "U010"
        Me.U010.Size = New System.Drawing.Size(44, 20)
        Me.U010.TabIndex = 935
        Me.U010.TabStop = False
        Me.U010.Tag = "octet2"
        '
        'FTN03
        '
        Me.FTN03.Location = New System.Drawing.Point(187, 119)
        Me.FTN03.Name = "FTN03"
        Me.FTN03.Size = New System.Drawing.Size(44, 20)
        Me.FTN03.TabIndex = 852
        Me.FTN03.TabStop = False
        Me.FTN03.Tag = "octet2"
        '
        'TextBox437
        '
        Me.TextBox437.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox437.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox437.Location = New System.Drawing.Point(398, 60)
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.ReadOnly = True
        Me.TextBox437.Size = New System.Drawing.Size(10, 22)
        Me.TextBox437.TabIndex = 833
        Me.TextBox437.TabStop = False
        Me.TextBox437.Tag = "Period"
        Me.TextBox437.Text = "."
        '
        'FTS00
        '
        Me.FTS00.Location = New System.Drawing.Point(1071, 60)
        Me.FTS00.Name = "FTS00"
        Me.FTS00.Size = New System.Drawing.Size(44, 20)
        Me.FTS00.TabIndex = 896
        Me.FTS00.TabStop = False
        Me.FTS00.Tag = "subOctet2"
        '
        'U012
        '
        Me.U012.Location = New System.Drawing.Point(957, 19)
        Me.U012.Name = "U012"
        Me.U012.Size = New System.Drawing.Size(44, 20)
        Me.U012.TabIndex = 937
        '
        'FTN22
        '
        Me.FTN22.Location = New System.Drawing.Point(295, 119)
        Me.FTN22.Name = "FTN22"
        Me.FTN22.Size = New System.Drawing.Size(44, 20)
        Me.FTN22.TabIndex = 857
        '
        'TextBox439
        '
        Me.TextBox439.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox439.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox439.Location = New System.Drawing.Point(452, 60)
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.ReadOnly = True
        Me.TextBox439.Size = New System.Drawing.Size(10, 22)
        Me.TextBox439.TabIndex = 835
        Me.TextBox439.TabStop = False
        Me.TextBox439.Tag = "Period"
        Me.TextBox439.Text = "."
        '
        'FTS10
        '
        Me.FTS10.Location = New System.Drawing.Point(1125, 60)
        Me.FTS10.Name = "FTS10"
        Me.FTS10.Size = New System.Drawing.Size(44, 20)
        Me.FTS10.TabIndex = 897
        Me.FTS10.Tag = "subOctet3"
        '
        'U096
        '
        Me.U096.Location = New System.Drawing.Point(795, 19)
        Me.U096.Name = "U096"
        Me.U096.Size = New System.Drawing.Size(44, 20)
        Me.U096.TabIndex = 934
        Me.U096.TabStop = False
        Me.U096.Tag = "octet1"
        '
        'TextBox524
        '
        Me.TextBox524.Location = New System.Drawing.Point(133, 119)
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New System.Drawing.Size(44, 20)
        Me.TextBox524.TabIndex = 851
        Me.TextBox524.TabStop = False
        Me.TextBox524.Tag = "octet1"
        '
        'TextBox441
        '
        Me.TextBox441.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox441.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox441.Location = New System.Drawing.Point(506, 60)
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.ReadOnly = True
        Me.TextBox441.Size = New System.Drawing.Size(10, 22)
        Me.TextBox441.TabIndex = 836
        Me.TextBox441.TabStop = False
        Me.TextBox441.Tag = "Period"
        Me.TextBox441.Text = "."
        '
        'TextBox523
        '
        Me.TextBox523.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox523.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox523.Location = New System.Drawing.Point(1061, 59)
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.ReadOnly = True
        Me.TextBox523.Size = New System.Drawing.Size(10, 22)
        Me.TextBox523.TabIndex = 899
        Me.TextBox523.TabStop = False
        Me.TextBox523.Tag = "Period"
        Me.TextBox523.Text = "."
        '
        'TextBox442
        '
        Me.TextBox442.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox442.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox442.Location = New System.Drawing.Point(724, 18)
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.ReadOnly = True
        Me.TextBox442.Size = New System.Drawing.Size(10, 22)
        Me.TextBox442.TabIndex = 946
        Me.TextBox442.TabStop = False
        Me.TextBox442.Tag = "Period"
        Me.TextBox442.Text = "."
        '
        'TextBox522
        '
        Me.TextBox522.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox522.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox522.Location = New System.Drawing.Point(947, 89)
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.ReadOnly = True
        Me.TextBox522.Size = New System.Drawing.Size(10, 22)
        Me.TextBox522.TabIndex = 881
        Me.TextBox522.TabStop = False
        Me.TextBox522.Tag = "Period"
        Me.TextBox522.Text = "."
        '
        'TextBox443
        '
        Me.TextBox443.Location = New System.Drawing.Point(572, 61)
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New System.Drawing.Size(44, 20)
        Me.TextBox443.TabIndex = 818
        Me.TextBox443.TabStop = False
        Me.TextBox443.Tag = "octet1"
        '
        'TextBox521
        '
        Me.TextBox521.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox521.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox521.Location = New System.Drawing.Point(1115, 59)
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.ReadOnly = True
        Me.TextBox521.Size = New System.Drawing.Size(10, 22)
        Me.TextBox521.TabIndex = 900
        Me.TextBox521.TabStop = False
        Me.TextBox521.Tag = "Period"
        Me.TextBox521.Text = "."
        '
        'TextBox444
        '
        Me.TextBox444.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox444.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox444.Location = New System.Drawing.Point(670, 18)
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.ReadOnly = True
        Me.TextBox444.Size = New System.Drawing.Size(10, 22)
        Me.TextBox444.TabIndex = 945
        Me.TextBox444.TabStop = False
        Me.TextBox444.Tag = "Period"
        Me.TextBox444.Text = "."
        '
        'TextBox520
        '
        Me.TextBox520.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox520.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox520.Location = New System.Drawing.Point(893, 89)
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.ReadOnly = True
        Me.TextBox520.Size = New System.Drawing.Size(10, 22)
        Me.TextBox520.TabIndex = 880
        Me.TextBox520.TabStop = False
        Me.TextBox520.Tag = "Period"
        Me.TextBox520.Text = "."
        '
        'FTL20
        '
        Me.FTL20.Location = New System.Drawing.Point(734, 61)
        Me.FTL20.Name = "FTL20"
        Me.FTL20.Size = New System.Drawing.Size(44, 20)
        Me.FTL20.TabIndex = 821
        '
        'TextBox519
        '
        Me.TextBox519.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox519.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox519.Location = New System.Drawing.Point(1169, 59)
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.ReadOnly = True
        Me.TextBox519.Size = New System.Drawing.Size(10, 22)
        Me.TextBox519.TabIndex = 901
        Me.TextBox519.TabStop = False
        Me.TextBox519.Tag = "Period"
        Me.TextBox519.Text = "."
        '
        'TextBox446
        '
        Me.TextBox446.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox446.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox446.Location = New System.Drawing.Point(616, 18)
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.ReadOnly = True
        Me.TextBox446.Size = New System.Drawing.Size(10, 22)
        Me.TextBox446.TabIndex = 944
        Me.TextBox446.TabStop = False
        Me.TextBox446.Tag = "Period"
        Me.TextBox446.Text = "."
        '
        'TextBox518
        '
        Me.TextBox518.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox518.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox518.Location = New System.Drawing.Point(839, 89)
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.ReadOnly = True
        Me.TextBox518.Size = New System.Drawing.Size(10, 22)
        Me.TextBox518.TabIndex = 879
        Me.TextBox518.TabStop = False
        Me.TextBox518.Tag = "Period"
        Me.TextBox518.Text = "."
        '
        'FTL00
        '
        Me.FTL00.Location = New System.Drawing.Point(626, 61)
        Me.FTL00.Name = "FTL00"
        Me.FTL00.Size = New System.Drawing.Size(44, 20)
        Me.FTL00.TabIndex = 819
        Me.FTL00.TabStop = False
        Me.FTL00.Tag = "octet2"
        '
        'TextBox517
        '
        Me.TextBox517.Location = New System.Drawing.Point(1017, 91)
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.Size = New System.Drawing.Size(44, 20)
        Me.TextBox517.TabIndex = 902
        Me.TextBox517.TabStop = False
        Me.TextBox517.Tag = "subOctet1"
        '
        'U008
        '
        Me.U008.Location = New System.Drawing.Point(680, 19)
        Me.U008.Name = "U008"
        Me.U008.Size = New System.Drawing.Size(44, 20)
        Me.U008.TabIndex = 932
        Me.U008.Tag = "octet3"
        '
        'FTB11
        '
        Me.FTB11.Location = New System.Drawing.Point(903, 90)
        Me.FTB11.Name = "FTB11"
        Me.FTB11.Size = New System.Drawing.Size(44, 20)
        Me.FTB11.TabIndex = 849
        Me.FTB11.Tag = "octet3"
        '
        'FTL10
        '
        Me.FTL10.Location = New System.Drawing.Point(680, 61)
        Me.FTL10.Name = "FTL10"
        Me.FTL10.Size = New System.Drawing.Size(44, 20)
        Me.FTL10.TabIndex = 820
        Me.FTL10.Tag = "octet3"
        '
        'FTS21
        '
        Me.FTS21.Location = New System.Drawing.Point(1179, 91)
        Me.FTS21.Name = "FTS21"
        Me.FTS21.Size = New System.Drawing.Size(44, 20)
        Me.FTS21.TabIndex = 905
        '
        'U007
        '
        Me.U007.Location = New System.Drawing.Point(626, 19)
        Me.U007.Name = "U007"
        Me.U007.Size = New System.Drawing.Size(44, 20)
        Me.U007.TabIndex = 931
        Me.U007.TabStop = False
        Me.U007.Tag = "octet2"
        '
        'FTB01
        '
        Me.FTB01.Location = New System.Drawing.Point(849, 90)
        Me.FTB01.Name = "FTB01"
        Me.FTB01.Size = New System.Drawing.Size(44, 20)
        Me.FTB01.TabIndex = 848
        Me.FTB01.TabStop = False
        Me.FTB01.Tag = "octet2"
        '
        'TextBox451
        '
        Me.TextBox451.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox451.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox451.Location = New System.Drawing.Point(616, 60)
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.ReadOnly = True
        Me.TextBox451.Size = New System.Drawing.Size(10, 22)
        Me.TextBox451.TabIndex = 843
        Me.TextBox451.TabStop = False
        Me.TextBox451.Tag = "Period"
        Me.TextBox451.Text = "."
        '
        'FTS01
        '
        Me.FTS01.Location = New System.Drawing.Point(1071, 91)
        Me.FTS01.Name = "FTS01"
        Me.FTS01.Size = New System.Drawing.Size(44, 20)
        Me.FTS01.TabIndex = 903
        Me.FTS01.TabStop = False
        Me.FTS01.Tag = "subOctet2"
        '
        'U009
        '
        Me.U009.Location = New System.Drawing.Point(734, 19)
        Me.U009.Name = "U009"
        Me.U009.Size = New System.Drawing.Size(44, 20)
        Me.U009.TabIndex = 933
        '
        'FTB21
        '
        Me.FTB21.Location = New System.Drawing.Point(957, 90)
        Me.FTB21.Name = "FTB21"
        Me.FTB21.Size = New System.Drawing.Size(44, 20)
        Me.FTB21.TabIndex = 850
        '
        'TextBox453
        '
        Me.TextBox453.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox453.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox453.Location = New System.Drawing.Point(670, 60)
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.ReadOnly = True
        Me.TextBox453.Size = New System.Drawing.Size(10, 22)
        Me.TextBox453.TabIndex = 844
        Me.TextBox453.TabStop = False
        Me.TextBox453.Tag = "Period"
        Me.TextBox453.Text = "."
        '
        'FTS11
        '
        Me.FTS11.Location = New System.Drawing.Point(1125, 91)
        Me.FTS11.Name = "FTS11"
        Me.FTS11.Size = New System.Drawing.Size(44, 20)
        Me.FTS11.TabIndex = 904
        Me.FTS11.Tag = "subOctet3"
        '
        'U097
        '
        Me.U097.Location = New System.Drawing.Point(572, 19)
        Me.U097.Name = "U097"
        Me.U097.Size = New System.Drawing.Size(44, 20)
        Me.U097.TabIndex = 930
        Me.U097.TabStop = False
        Me.U097.Tag = "octet1"
        '
        'TextBox510
        '
        Me.TextBox510.Location = New System.Drawing.Point(795, 90)
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New System.Drawing.Size(44, 20)
        Me.TextBox510.TabIndex = 846
        Me.TextBox510.TabStop = False
        Me.TextBox510.Tag = "octet1"
        '
        'TextBox455
        '
        Me.TextBox455.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox455.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox455.Location = New System.Drawing.Point(724, 60)
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.ReadOnly = True
        Me.TextBox455.Size = New System.Drawing.Size(10, 22)
        Me.TextBox455.TabIndex = 847
        Me.TextBox455.TabStop = False
        Me.TextBox455.Tag = "Period"
        Me.TextBox455.Text = "."
        '
        'TextBox509
        '
        Me.TextBox509.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox509.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox509.Location = New System.Drawing.Point(1061, 90)
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.ReadOnly = True
        Me.TextBox509.Size = New System.Drawing.Size(10, 22)
        Me.TextBox509.TabIndex = 906
        Me.TextBox509.TabStop = False
        Me.TextBox509.Tag = "Period"
        Me.TextBox509.Text = "."
        '
        'TextBox456
        '
        Me.TextBox456.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox456.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox456.Location = New System.Drawing.Point(506, 18)
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.ReadOnly = True
        Me.TextBox456.Size = New System.Drawing.Size(10, 22)
        Me.TextBox456.TabIndex = 943
        Me.TextBox456.TabStop = False
        Me.TextBox456.Tag = "Period"
        Me.TextBox456.Text = "."
        '
        'TextBox508
        '
        Me.TextBox508.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox508.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox508.Location = New System.Drawing.Point(724, 89)
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.ReadOnly = True
        Me.TextBox508.Size = New System.Drawing.Size(10, 22)
        Me.TextBox508.TabIndex = 878
        Me.TextBox508.TabStop = False
        Me.TextBox508.Tag = "Period"
        Me.TextBox508.Text = "."
        '
        'TextBox457
        '
        Me.TextBox457.Location = New System.Drawing.Point(795, 61)
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New System.Drawing.Size(44, 20)
        Me.TextBox457.TabIndex = 822
        Me.TextBox457.TabStop = False
        Me.TextBox457.Tag = "octet1"
        '
        'TextBox507
        '
        Me.TextBox507.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox507.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox507.Location = New System.Drawing.Point(1115, 90)
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.ReadOnly = True
        Me.TextBox507.Size = New System.Drawing.Size(10, 22)
        Me.TextBox507.TabIndex = 907
        Me.TextBox507.TabStop = False
        Me.TextBox507.Tag = "Period"
        Me.TextBox507.Text = "."
        '
        'TextBox458
        '
        Me.TextBox458.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox458.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox458.Location = New System.Drawing.Point(452, 18)
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.ReadOnly = True
        Me.TextBox458.Size = New System.Drawing.Size(10, 22)
        Me.TextBox458.TabIndex = 942
        Me.TextBox458.TabStop = False
        Me.TextBox458.Tag = "Period"
        Me.TextBox458.Text = "."
        '
        'TextBox506
        '
        Me.TextBox506.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox506.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox506.Location = New System.Drawing.Point(670, 89)
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.ReadOnly = True
        Me.TextBox506.Size = New System.Drawing.Size(10, 22)
        Me.TextBox506.TabIndex = 877
        Me.TextBox506.TabStop = False
        Me.TextBox506.Tag = "Period"
        Me.TextBox506.Text = "."
        '
        'FTB20
        '
        Me.FTB20.Location = New System.Drawing.Point(957, 61)
        Me.FTB20.Name = "FTB20"
        Me.FTB20.Size = New System.Drawing.Size(44, 20)
        Me.FTB20.TabIndex = 825
        '
        'TextBox505
        '
        Me.TextBox505.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox505.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox505.Location = New System.Drawing.Point(1169, 90)
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.ReadOnly = True
        Me.TextBox505.Size = New System.Drawing.Size(10, 22)
        Me.TextBox505.TabIndex = 908
        Me.TextBox505.TabStop = False
        Me.TextBox505.Tag = "Period"
        Me.TextBox505.Text = "."
        '
        'TextBox460
        '
        Me.TextBox460.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox460.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox460.Location = New System.Drawing.Point(398, 18)
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.ReadOnly = True
        Me.TextBox460.Size = New System.Drawing.Size(10, 22)
        Me.TextBox460.TabIndex = 941
        Me.TextBox460.TabStop = False
        Me.TextBox460.Tag = "Period"
        Me.TextBox460.Text = "."
        '
        'TextBox504
        '
        Me.TextBox504.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox504.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox504.Location = New System.Drawing.Point(616, 89)
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.ReadOnly = True
        Me.TextBox504.Size = New System.Drawing.Size(10, 22)
        Me.TextBox504.TabIndex = 876
        Me.TextBox504.TabStop = False
        Me.TextBox504.Tag = "Period"
        Me.TextBox504.Text = "."
        '
        'FTB00
        '
        Me.FTB00.Location = New System.Drawing.Point(849, 61)
        Me.FTB00.Name = "FTB00"
        Me.FTB00.Size = New System.Drawing.Size(44, 20)
        Me.FTB00.TabIndex = 823
        Me.FTB00.TabStop = False
        Me.FTB00.Tag = "octet2"
        '
        'TextBox503
        '
        Me.TextBox503.Location = New System.Drawing.Point(1017, 120)
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New System.Drawing.Size(44, 20)
        Me.TextBox503.TabIndex = 909
        Me.TextBox503.TabStop = False
        Me.TextBox503.Tag = "subOctet1"
        '
        'U005
        '
        Me.U005.Location = New System.Drawing.Point(462, 19)
        Me.U005.Name = "U005"
        Me.U005.Size = New System.Drawing.Size(44, 20)
        Me.U005.TabIndex = 928
        Me.U005.Tag = "octet3"
        '
        'FTL11
        '
        Me.FTL11.Location = New System.Drawing.Point(680, 90)
        Me.FTL11.Name = "FTL11"
        Me.FTL11.Size = New System.Drawing.Size(44, 20)
        Me.FTL11.TabIndex = 842
        Me.FTL11.Tag = "octet3"
        '
        'FTB10
        '
        Me.FTB10.Location = New System.Drawing.Point(903, 61)
        Me.FTB10.Name = "FTB10"
        Me.FTB10.Size = New System.Drawing.Size(44, 20)
        Me.FTB10.TabIndex = 824
        Me.FTB10.Tag = "octet3"
        '
        'FTS22
        '
        Me.FTS22.Location = New System.Drawing.Point(1179, 120)
        Me.FTS22.Name = "FTS22"
        Me.FTS22.Size = New System.Drawing.Size(44, 20)
        Me.FTS22.TabIndex = 912
        '
        'U004
        '
        Me.U004.Location = New System.Drawing.Point(408, 19)
        Me.U004.Name = "U004"
        Me.U004.Size = New System.Drawing.Size(44, 20)
        Me.U004.TabIndex = 927
        Me.U004.TabStop = False
        Me.U004.Tag = "octet2"
        '
        'FTL01
        '
        Me.FTL01.Location = New System.Drawing.Point(626, 90)
        Me.FTL01.Name = "FTL01"
        Me.FTL01.Size = New System.Drawing.Size(44, 20)
        Me.FTL01.TabIndex = 841
        Me.FTL01.TabStop = False
        Me.FTL01.Tag = "octet2"
        '
        'TextBox465
        '
        Me.TextBox465.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox465.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox465.Location = New System.Drawing.Point(839, 60)
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.ReadOnly = True
        Me.TextBox465.Size = New System.Drawing.Size(10, 22)
        Me.TextBox465.TabIndex = 853
        Me.TextBox465.TabStop = False
        Me.TextBox465.Tag = "Period"
        Me.TextBox465.Text = "."
        '
        'FTS02
        '
        Me.FTS02.Location = New System.Drawing.Point(1071, 120)
        Me.FTS02.Name = "FTS02"
        Me.FTS02.Size = New System.Drawing.Size(44, 20)
        Me.FTS02.TabIndex = 910
        Me.FTS02.TabStop = False
        Me.FTS02.Tag = "subOctet2"
        '
        'U006
        '
        Me.U006.Location = New System.Drawing.Point(516, 19)
        Me.U006.Name = "U006"
        Me.U006.Size = New System.Drawing.Size(44, 20)
        Me.U006.TabIndex = 929
        '
        'FTL21
        '
        Me.FTL21.Location = New System.Drawing.Point(734, 90)
        Me.FTL21.Name = "FTL21"
        Me.FTL21.Size = New System.Drawing.Size(44, 20)
        Me.FTL21.TabIndex = 845
    End Sub
End Class
