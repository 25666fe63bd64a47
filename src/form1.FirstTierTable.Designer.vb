Partial Class form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(244, 153)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(10, 22)
        Me.TextBox2.TabIndex = 28
        Me.TextBox2.TabStop = False
        Me.TextBox2.Tag = "Period"
        Me.TextBox2.Text = "."
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(298, 153)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(10, 22)
        Me.TextBox1.TabIndex = 29
        Me.TextBox1.TabStop = False
        Me.TextBox1.Tag = "Period"
        Me.TextBox1.Text = "."
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(367, 154)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(44, 20)
        Me.TextBox18.TabIndex = 15
        Me.TextBox18.TabStop = False
        Me.TextBox18.Tag = "octet1"
        '
        'F20
        '
        Me.F20.Location = New System.Drawing.Point(529, 154)
        Me.F20.Name = "F20"
        Me.F20.Size = New System.Drawing.Size(44, 20)
        Me.F20.TabIndex = 18
        '
        'F00
        '
        Me.F00.Location = New System.Drawing.Point(421, 154)
        Me.F00.Name = "F00"
        Me.F00.Size = New System.Drawing.Size(44, 20)
        Me.F00.TabIndex = 16
        Me.F00.TabStop = False
        Me.F00.Tag = "octet2"
        '
        'F10
        '
        Me.F10.Location = New System.Drawing.Point(475, 154)
        Me.F10.Name = "F10"
        Me.F10.Size = New System.Drawing.Size(44, 20)
        Me.F10.TabIndex = 17
        Me.F10.Tag = "octet3"
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(411, 153)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(10, 22)
        Me.TextBox14.TabIndex = 34
        Me.TextBox14.TabStop = False
        Me.TextBox14.Tag = "Period"
        Me.TextBox14.Text = "."
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(465, 153)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(10, 22)
        Me.TextBox13.TabIndex = 35
        Me.TextBox13.TabStop = False
        Me.TextBox13.Tag = "Period"
        Me.TextBox13.Text = "."
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(519, 153)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(10, 22)
        Me.TextBox12.TabIndex = 36
        Me.TextBox12.TabStop = False
        Me.TextBox12.Tag = "Period"
        Me.TextBox12.Text = "."
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(585, 154)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(44, 20)
        Me.TextBox25.TabIndex = 19
        Me.TextBox25.TabStop = False
        Me.TextBox25.Tag = "octet1"
        '
        'L20
        '
        Me.L20.Location = New System.Drawing.Point(747, 154)
        Me.L20.Name = "L20"
        Me.L20.Size = New System.Drawing.Size(44, 20)
        Me.L20.TabIndex = 22
        '
        'L00
        '
        Me.L00.Location = New System.Drawing.Point(639, 154)
        Me.L00.Name = "L00"
        Me.L00.Size = New System.Drawing.Size(44, 20)
        Me.L00.TabIndex = 20
        Me.L00.TabStop = False
        Me.L00.Tag = "octet2"
        '
        'L10
        '
        Me.L10.Location = New System.Drawing.Point(693, 154)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(44, 20)
        Me.L10.TabIndex = 21
        Me.L10.Tag = "octet3"
        '
        'TextBox21
        '
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(629, 153)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(10, 22)
        Me.TextBox21.TabIndex = 41
        Me.TextBox21.TabStop = False
        Me.TextBox21.Tag = "Period"
        Me.TextBox21.Text = "."
        '
        'TextBox20
        '
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(683, 153)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(10, 22)
        Me.TextBox20.TabIndex = 42
        Me.TextBox20.TabStop = False
        Me.TextBox20.Tag = "Period"
        Me.TextBox20.Text = "."
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(737, 153)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(10, 22)
        Me.TextBox19.TabIndex = 43
        Me.TextBox19.TabStop = False
        Me.TextBox19.Tag = "Period"
        Me.TextBox19.Text = "."
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(808, 154)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(44, 20)
        Me.TextBox32.TabIndex = 23
        Me.TextBox32.TabStop = False
        Me.TextBox32.Tag = "octet1"
        '
        'B20
        '
        Me.B20.Location = New System.Drawing.Point(970, 154)
        Me.B20.Name = "B20"
        Me.B20.Size = New System.Drawing.Size(44, 20)
        Me.B20.TabIndex = 26
        '
        'B00
        '
        Me.B00.Location = New System.Drawing.Point(862, 154)
        Me.B00.Name = "B00"
        Me.B00.Size = New System.Drawing.Size(44, 20)
        Me.B00.TabIndex = 24
        Me.B00.TabStop = False
        Me.B00.Tag = "octet2"
        '
        'B10
        '
        Me.B10.Location = New System.Drawing.Point(916, 154)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(44, 20)
        Me.B10.TabIndex = 25
        Me.B10.Tag = "octet3"
        '
        'TextBox28
        '
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(852, 153)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(10, 22)
        Me.TextBox28.TabIndex = 48
        Me.TextBox28.TabStop = False
        Me.TextBox28.Tag = "Period"
        Me.TextBox28.Text = "."
        '
        'TextBox27
        '
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(906, 153)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(10, 22)
        Me.TextBox27.TabIndex = 49
        Me.TextBox27.TabStop = False
        Me.TextBox27.Tag = "Period"
        Me.TextBox27.Text = "."
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(960, 153)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(10, 22)
        Me.TextBox26.TabIndex = 50
        Me.TextBox26.TabStop = False
        Me.TextBox26.Tag = "Period"
        Me.TextBox26.Text = "."
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(1030, 154)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(44, 20)
        Me.TextBox39.TabIndex = 27
        Me.TextBox39.TabStop = False
        Me.TextBox39.Tag = "subOctet1"
        '
        'TextBox35
        '
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(1074, 153)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(10, 22)
        Me.TextBox35.TabIndex = 55
        Me.TextBox35.TabStop = False
        Me.TextBox35.Tag = "Period"
        Me.TextBox35.Text = "."
        '
        'TextBox34
        '
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(1128, 153)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(10, 22)
        Me.TextBox34.TabIndex = 56
        Me.TextBox34.TabStop = False
        Me.TextBox34.Tag = "Period"
        Me.TextBox34.Text = "."
        '
        'TextBox33
        '
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(1182, 153)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(10, 22)
        Me.TextBox33.TabIndex = 57
        Me.TextBox33.TabStop = False
        Me.TextBox33.Tag = "Period"
        Me.TextBox33.Text = "."
        '
        'sub0Bit
        '
        Me.sub0Bit.Location = New System.Drawing.Point(87, 154)
        Me.sub0Bit.Name = "sub0Bit"
        Me.sub0Bit.Size = New System.Drawing.Size(44, 20)
        Me.sub0Bit.TabIndex = 10
        '
        'sub1Octet1Network
        '
        Me.sub1Octet1Network.Location = New System.Drawing.Point(146, 183)
        Me.sub1Octet1Network.Name = "sub1Octet1Network"
        Me.sub1Octet1Network.Size = New System.Drawing.Size(44, 20)
        Me.sub1Octet1Network.TabIndex = 31
        Me.sub1Octet1Network.TabStop = False
        Me.sub1Octet1Network.Tag = "octet1"
        '
        'N21
        '
        Me.N21.Location = New System.Drawing.Point(308, 183)
        Me.N21.Name = "N21"
        Me.N21.Size = New System.Drawing.Size(44, 20)
        Me.N21.TabIndex = 34
        '
        'N01
        '
        Me.N01.Location = New System.Drawing.Point(200, 183)
        Me.N01.Name = "N01"
        Me.N01.Size = New System.Drawing.Size(44, 20)
        Me.N01.TabIndex = 32
        Me.N01.TabStop = False
        Me.N01.Tag = "octet2"
        '
        'N11
        '
        Me.N11.Location = New System.Drawing.Point(254, 183)
        Me.N11.Name = "N11"
        Me.N11.Size = New System.Drawing.Size(44, 20)
        Me.N11.TabIndex = 33
        Me.N11.Tag = "octet3"
        '
        'TextBox72
        '
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(190, 182)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(10, 22)
        Me.TextBox72.TabIndex = 63
        Me.TextBox72.TabStop = False
        Me.TextBox72.Tag = "Period"
        Me.TextBox72.Text = "."
        '
        'TextBox71
        '
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(244, 182)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(10, 22)
        Me.TextBox71.TabIndex = 64
        Me.TextBox71.TabStop = False
        Me.TextBox71.Tag = "Period"
        Me.TextBox71.Text = "."
        '
        'TextBox70
        '
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(298, 182)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(10, 22)
        Me.TextBox70.TabIndex = 65
        Me.TextBox70.TabStop = False
        Me.TextBox70.Tag = "Period"
        Me.TextBox70.Text = "."
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(367, 183)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(44, 20)
        Me.TextBox69.TabIndex = 35
        Me.TextBox69.TabStop = False
        Me.TextBox69.Tag = "octet1"
        '
        'F21
        '
        Me.F21.Location = New System.Drawing.Point(529, 183)
        Me.F21.Name = "F21"
        Me.F21.Size = New System.Drawing.Size(44, 20)
        Me.F21.TabIndex = 38
        '
        'F01
        '
        Me.F01.Location = New System.Drawing.Point(421, 183)
        Me.F01.Name = "F01"
        Me.F01.Size = New System.Drawing.Size(44, 20)
        Me.F01.TabIndex = 36
        Me.F01.TabStop = False
        Me.F01.Tag = "octet2"
        '
        'F11
        '
        Me.F11.Location = New System.Drawing.Point(475, 183)
        Me.F11.Name = "F11"
        Me.F11.Size = New System.Drawing.Size(44, 20)
        Me.F11.TabIndex = 37
        Me.F11.Tag = "octet3"
        '
        'TextBox65
        '
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(411, 182)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(10, 22)
        Me.TextBox65.TabIndex = 70
        Me.TextBox65.TabStop = False
        Me.TextBox65.Tag = "Period"
        Me.TextBox65.Text = "."
        '
        'TextBox64
        '
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(465, 182)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(10, 22)
        Me.TextBox64.TabIndex = 71
        Me.TextBox64.TabStop = False
        Me.TextBox64.Tag = "Period"
        Me.TextBox64.Text = "."
        '
        'TextBox63
        '
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(519, 182)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(10, 22)
        Me.TextBox63.TabIndex = 72
        Me.TextBox63.TabStop = False
        Me.TextBox63.Tag = "Period"
        Me.TextBox63.Text = "."
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(585, 183)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(44, 20)
        Me.TextBox62.TabIndex = 39
        Me.TextBox62.TabStop = False
        Me.TextBox62.Tag = "octet1"
        '
        'L21
        '
        Me.L21.Location = New System.Drawing.Point(747, 183)
        Me.L21.Name = "L21"
        Me.L21.Size = New System.Drawing.Size(44, 20)
        Me.L21.TabIndex = 42
        '
        'L01
        '
        Me.L01.Location = New System.Drawing.Point(639, 183)
        Me.L01.Name = "L01"
        Me.L01.Size = New System.Drawing.Size(44, 20)
        Me.L01.TabIndex = 40
        Me.L01.TabStop = False
        Me.L01.Tag = "octet2"
        '
        'L11
        '
        Me.L11.Location = New System.Drawing.Point(693, 183)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(44, 20)
        Me.L11.TabIndex = 41
        Me.L11.Tag = "octet3"
        '
        'TextBox58
        '
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(629, 182)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(10, 22)
        Me.TextBox58.TabIndex = 77
        Me.TextBox58.TabStop = False
        Me.TextBox58.Tag = "Period"
        Me.TextBox58.Text = "."
        '
        'TextBox57
        '
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(683, 182)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(10, 22)
        Me.TextBox57.TabIndex = 78
        Me.TextBox57.TabStop = False
        Me.TextBox57.Tag = "Period"
        Me.TextBox57.Text = "."
        '
        'TextBox56
        '
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(737, 182)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(10, 22)
        Me.TextBox56.TabIndex = 79
        Me.TextBox56.TabStop = False
        Me.TextBox56.Tag = "Period"
        Me.TextBox56.Text = "."
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(808, 183)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(44, 20)
        Me.TextBox55.TabIndex = 43
        Me.TextBox55.TabStop = False
        Me.TextBox55.Tag = "octet1"
        '
        'B21
        '
        Me.B21.Location = New System.Drawing.Point(970, 183)
        Me.B21.Name = "B21"
        Me.B21.Size = New System.Drawing.Size(44, 20)
        Me.B21.TabIndex = 46
        '
        'B01
        '
        Me.B01.Location = New System.Drawing.Point(862, 183)
        Me.B01.Name = "B01"
        Me.B01.Size = New System.Drawing.Size(44, 20)
        Me.B01.TabIndex = 44
        Me.B01.TabStop = False
        Me.B01.Tag = "octet2"
        '
        'B11
        '
        Me.B11.Location = New System.Drawing.Point(916, 183)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(44, 20)
        Me.B11.TabIndex = 45
        Me.B11.Tag = "octet3"
        '
        'TextBox51
        '
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(852, 182)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(10, 22)
        Me.TextBox51.TabIndex = 84
        Me.TextBox51.TabStop = False
        Me.TextBox51.Tag = "Period"
        Me.TextBox51.Text = "."
        '
        'TextBox50
        '
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(906, 182)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(10, 22)
        Me.TextBox50.TabIndex = 85
        Me.TextBox50.TabStop = False
        Me.TextBox50.Tag = "Period"
        Me.TextBox50.Text = "."
        '
        'TextBox49
        '
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(960, 182)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(10, 22)
        Me.TextBox49.TabIndex = 86
        Me.TextBox49.TabStop = False
        Me.TextBox49.Tag = "Period"
        Me.TextBox49.Text = "."
        '
        'sub2Octet1Network
        '
        Me.sub2Octet1Network.Location = New System.Drawing.Point(146, 212)
        Me.sub2Octet1Network.Name = "sub2Octet1Network"
        Me.sub2Octet1Network.Size = New System.Drawing.Size(44, 20)
        Me.sub2Octet1Network.TabIndex = 47
        Me.sub2Octet1Network.TabStop = False
        Me.sub2Octet1Network.Tag = "octet1"
        '
        'N22
        '
        Me.N22.Location = New System.Drawing.Point(308, 212)
        Me.N22.Name = "N22"
        Me.N22.Size = New System.Drawing.Size(44, 20)
        Me.N22.TabIndex = 50
        '
        'N02
        '
        Me.N02.Location = New System.Drawing.Point(200, 212)
        Me.N02.Name = "N02"
        Me.N02.Size = New System.Drawing.Size(44, 20)
        Me.N02.TabIndex = 48
        Me.N02.TabStop = False
        Me.N02.Tag = "octet2"
        '
        'N12
        '
        Me.N12.Location = New System.Drawing.Point(254, 212)
        Me.N12.Name = "N12"
        Me.N12.Size = New System.Drawing.Size(44, 20)
        Me.N12.TabIndex = 49
        Me.N12.Tag = "octet3"
        '
        'TextBox108
        '
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(190, 211)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(10, 22)
        Me.TextBox108.TabIndex = 99
        Me.TextBox108.TabStop = False
        Me.TextBox108.Tag = "Period"
        Me.TextBox108.Text = "."
        '
        'TextBox107
        '
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(244, 211)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(10, 22)
        Me.TextBox107.TabIndex = 100
        Me.TextBox107.TabStop = False
        Me.TextBox107.Tag = "Period"
        Me.TextBox107.Text = "."
        '
        'TextBox106
        '
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(298, 211)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(10, 22)
        Me.TextBox106.TabIndex = 101
        Me.TextBox106.TabStop = False
        Me.TextBox106.Tag = "Period"
        Me.TextBox106.Text = "."
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(367, 212)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(44, 20)
        Me.TextBox105.TabIndex = 51
        Me.TextBox105.TabStop = False
        Me.TextBox105.Tag = "octet1"
        '
        'F22
        '
        Me.F22.Location = New System.Drawing.Point(529, 212)
        Me.F22.Name = "F22"
        Me.F22.Size = New System.Drawing.Size(44, 20)
        Me.F22.TabIndex = 54
        '
        'F02
        '
        Me.F02.Location = New System.Drawing.Point(421, 212)
        Me.F02.Name = "F02"
        Me.F02.Size = New System.Drawing.Size(44, 20)
        Me.F02.TabIndex = 52
        Me.F02.TabStop = False
        Me.F02.Tag = "octet2"
        '
        'F12
        '
        Me.F12.Location = New System.Drawing.Point(475, 212)
        Me.F12.Name = "F12"
        Me.F12.Size = New System.Drawing.Size(44, 20)
        Me.F12.TabIndex = 53
        Me.F12.Tag = "octet3"
        '
        'TextBox101
        '
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(411, 211)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(10, 22)
        Me.TextBox101.TabIndex = 106
        Me.TextBox101.TabStop = False
        Me.TextBox101.Tag = "Period"
        Me.TextBox101.Text = "."
        '
        'TextBox100
        '
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(465, 211)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(10, 22)
        Me.TextBox100.TabIndex = 107
        Me.TextBox100.TabStop = False
        Me.TextBox100.Tag = "Period"
        Me.TextBox100.Text = "."
        '
        'TextBox99
        '
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(519, 211)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(10, 22)
        Me.TextBox99.TabIndex = 108
        Me.TextBox99.TabStop = False
        Me.TextBox99.Tag = "Period"
        Me.TextBox99.Text = "."
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(585, 212)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(44, 20)
        Me.TextBox98.TabIndex = 55
        Me.TextBox98.TabStop = False
        Me.TextBox98.Tag = "octet1"
        '
        'L22
        '
        Me.L22.Location = New System.Drawing.Point(747, 212)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(44, 20)
        Me.L22.TabIndex = 58
        '
        'L02
        '
        Me.L02.Location = New System.Drawing.Point(639, 212)
        Me.L02.Name = "L02"
        Me.L02.Size = New System.Drawing.Size(44, 20)
        Me.L02.TabIndex = 56
        Me.L02.TabStop = False
        Me.L02.Tag = "octet2"
        '
        'L12
        '
        Me.L12.Location = New System.Drawing.Point(693, 212)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(44, 20)
        Me.L12.TabIndex = 57
        Me.L12.Tag = "octet3"
        '
        'TextBox94
        '
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(629, 211)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(10, 22)
        Me.TextBox94.TabIndex = 113
        Me.TextBox94.TabStop = False
        Me.TextBox94.Tag = "Period"
        Me.TextBox94.Text = "."
        '
        'TextBox93
        '
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(683, 211)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(10, 22)
        Me.TextBox93.TabIndex = 114
        Me.TextBox93.TabStop = False
        Me.TextBox93.Tag = "Period"
        Me.TextBox93.Text = "."
        '
        'TextBox92
        '
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(737, 211)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(10, 22)
        Me.TextBox92.TabIndex = 115
        Me.TextBox92.TabStop = False
        Me.TextBox92.Tag = "Period"
        Me.TextBox92.Text = "."
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(808, 212)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(44, 20)
        Me.TextBox91.TabIndex = 59
        Me.TextBox91.TabStop = False
        Me.TextBox91.Tag = "octet1"
        '
        'B22
        '
        Me.B22.Location = New System.Drawing.Point(970, 212)
        Me.B22.Name = "B22"
        Me.B22.Size = New System.Drawing.Size(44, 20)
        Me.B22.TabIndex = 62
        '
        'B02
        '
        Me.B02.Location = New System.Drawing.Point(862, 212)
        Me.B02.Name = "B02"
        Me.B02.Size = New System.Drawing.Size(44, 20)
        Me.B02.TabIndex = 60
        Me.B02.TabStop = False
        Me.B02.Tag = "octet2"
        '
        'B12
        '
        Me.B12.Location = New System.Drawing.Point(916, 212)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(44, 20)
        Me.B12.TabIndex = 61
        Me.B12.Tag = "octet3"
        '
        'TextBox87
        '
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(852, 211)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(10, 22)
        Me.TextBox87.TabIndex = 120
        Me.TextBox87.TabStop = False
        Me.TextBox87.Tag = "Period"
        Me.TextBox87.Text = "."
        '
        'TextBox86
        '
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(906, 211)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(10, 22)
        Me.TextBox86.TabIndex = 121
        Me.TextBox86.TabStop = False
        Me.TextBox86.Tag = "Period"
        Me.TextBox86.Text = "."
        '
        'TextBox85
        '
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(960, 211)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(10, 22)
        Me.TextBox85.TabIndex = 122
        Me.TextBox85.TabStop = False
        Me.TextBox85.Tag = "Period"
        Me.TextBox85.Text = "."
        '
        'sub3Octet1Network
        '
        Me.sub3Octet1Network.Location = New System.Drawing.Point(146, 241)
        Me.sub3Octet1Network.Name = "sub3Octet1Network"
        Me.sub3Octet1Network.Size = New System.Drawing.Size(44, 20)
        Me.sub3Octet1Network.TabIndex = 63
        Me.sub3Octet1Network.TabStop = False
        Me.sub3Octet1Network.Tag = "octet1"
        '
        'N23
        '
        Me.N23.Location = New System.Drawing.Point(308, 241)
        Me.N23.Name = "N23"
        Me.N23.Size = New System.Drawing.Size(44, 20)
        Me.N23.TabIndex = 66
        '
        'N03
        '
        Me.N03.Location = New System.Drawing.Point(200, 241)
        Me.N03.Name = "N03"
        Me.N03.Size = New System.Drawing.Size(44, 20)
        Me.N03.TabIndex = 64
        Me.N03.TabStop = False
        Me.N03.Tag = "octet2"
        '
        'N13
        '
        Me.N13.Location = New System.Drawing.Point(254, 241)
        Me.N13.Name = "N13"
        Me.N13.Size = New System.Drawing.Size(44, 20)
        Me.N13.TabIndex = 65
        Me.N13.Tag = "octet3"
        '
        'TextBox144
        '
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(190, 240)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(10, 22)
        Me.TextBox144.TabIndex = 135
        Me.TextBox144.TabStop = False
        Me.TextBox144.Tag = "Period"
        Me.TextBox144.Text = "."
        '
        'TextBox143
        '
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(244, 240)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(10, 22)
        Me.TextBox143.TabIndex = 136
        Me.TextBox143.TabStop = False
        Me.TextBox143.Tag = "Period"
        Me.TextBox143.Text = "."
        '
        'TextBox142
        '
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(298, 240)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(10, 22)
        Me.TextBox142.TabIndex = 137
        Me.TextBox142.TabStop = False
        Me.TextBox142.Tag = "Period"
        Me.TextBox142.Text = "."
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(367, 241)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(44, 20)
        Me.TextBox141.TabIndex = 67
        Me.TextBox141.TabStop = False
        Me.TextBox141.Tag = "octet1"
        '
        'F23
        '
        Me.F23.Location = New System.Drawing.Point(529, 241)
        Me.F23.Name = "F23"
        Me.F23.Size = New System.Drawing.Size(44, 20)
        Me.F23.TabIndex = 70
        '
        'F03
        '
        Me.F03.Location = New System.Drawing.Point(421, 241)
        Me.F03.Name = "F03"
        Me.F03.Size = New System.Drawing.Size(44, 20)
        Me.F03.TabIndex = 68
        Me.F03.TabStop = False
        Me.F03.Tag = "octet2"
        '
        'F13
        '
        Me.F13.Location = New System.Drawing.Point(475, 241)
        Me.F13.Name = "F13"
        Me.F13.Size = New System.Drawing.Size(44, 20)
        Me.F13.TabIndex = 69
        Me.F13.Tag = "octet3"
        '
        'TextBox137
        '
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(411, 240)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(10, 22)
        Me.TextBox137.TabIndex = 142
        Me.TextBox137.TabStop = False
        Me.TextBox137.Tag = "Period"
        Me.TextBox137.Text = "."
        '
        'TextBox136
        '
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.Location = New System.Drawing.Point(465, 240)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(10, 22)
        Me.TextBox136.TabIndex = 143
        Me.TextBox136.TabStop = False
        Me.TextBox136.Tag = "Period"
        Me.TextBox136.Text = "."
        '
        'TextBox135
        '
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.Location = New System.Drawing.Point(519, 240)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(10, 22)
        Me.TextBox135.TabIndex = 144
        Me.TextBox135.TabStop = False
        Me.TextBox135.Tag = "Period"
        Me.TextBox135.Text = "."
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(585, 241)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(44, 20)
        Me.TextBox134.TabIndex = 71
        Me.TextBox134.TabStop = False
        Me.TextBox134.Tag = "octet1"
        '
        'L23
        '
        Me.L23.Location = New System.Drawing.Point(747, 241)
        Me.L23.Name = "L23"
        Me.L23.Size = New System.Drawing.Size(44, 20)
        Me.L23.TabIndex = 74
        '
        'L03
        '
        Me.L03.Location = New System.Drawing.Point(639, 241)
        Me.L03.Name = "L03"
        Me.L03.Size = New System.Drawing.Size(44, 20)
        Me.L03.TabIndex = 72
        Me.L03.TabStop = False
        Me.L03.Tag = "octet2"
        '
        'L13
        '
        Me.L13.Location = New System.Drawing.Point(693, 241)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(44, 20)
        Me.L13.TabIndex = 73
        Me.L13.Tag = "octet3"
        '
        'TextBox130
        '
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.Location = New System.Drawing.Point(629, 240)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(10, 22)
        Me.TextBox130.TabIndex = 149
        Me.TextBox130.TabStop = False
        Me.TextBox130.Tag = "Period"
        Me.TextBox130.Text = "."
        '
        'TextBox129
        '
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.Location = New System.Drawing.Point(683, 240)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(10, 22)
        Me.TextBox129.TabIndex = 150
        Me.TextBox129.TabStop = False
        Me.TextBox129.Tag = "Period"
        Me.TextBox129.Text = "."
        '
        'TextBox128
        '
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(737, 240)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(10, 22)
        Me.TextBox128.TabIndex = 151
        Me.TextBox128.TabStop = False
        Me.TextBox128.Tag = "Period"
        Me.TextBox128.Text = "."
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(808, 241)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(44, 20)
        Me.TextBox127.TabIndex = 75
        Me.TextBox127.TabStop = False
        Me.TextBox127.Tag = "octet1"
        '
        'B23
        '
        Me.B23.Location = New System.Drawing.Point(970, 241)
        Me.B23.Name = "B23"
        Me.B23.Size = New System.Drawing.Size(44, 20)
        Me.B23.TabIndex = 78
        '
        'B03
        '
        Me.B03.Location = New System.Drawing.Point(862, 241)
        Me.B03.Name = "B03"
        Me.B03.Size = New System.Drawing.Size(44, 20)
        Me.B03.TabIndex = 76
        Me.B03.TabStop = False
        Me.B03.Tag = "octet2"
        '
        'B13
        '
        Me.B13.Location = New System.Drawing.Point(916, 241)
        Me.B13.Name = "B13"
        Me.B13.Size = New System.Drawing.Size(44, 20)
        Me.B13.TabIndex = 77
        Me.B13.Tag = "octet3"
        '
        'TextBox123
        '
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(852, 240)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(10, 22)
        Me.TextBox123.TabIndex = 156
        Me.TextBox123.TabStop = False
        Me.TextBox123.Tag = "Period"
        Me.TextBox123.Text = "."
        '
        'TextBox122
        '
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(906, 240)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(10, 22)
        Me.TextBox122.TabIndex = 157
        Me.TextBox122.TabStop = False
        Me.TextBox122.Tag = "Period"
        Me.TextBox122.Text = "."
        '
        'TextBox121
        '
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.Location = New System.Drawing.Point(960, 240)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(10, 22)
        Me.TextBox121.TabIndex = 158
        Me.TextBox121.TabStop = False
        Me.TextBox121.Tag = "Period"
        Me.TextBox121.Text = "."
        '
        'sub4Octet1Network
        '
        Me.sub4Octet1Network.Location = New System.Drawing.Point(146, 270)
        Me.sub4Octet1Network.Name = "sub4Octet1Network"
        Me.sub4Octet1Network.Size = New System.Drawing.Size(44, 20)
        Me.sub4Octet1Network.TabIndex = 79
        Me.sub4Octet1Network.TabStop = False
        Me.sub4Octet1Network.Tag = "octet1"
        '
        'N24
        '
        Me.N24.Location = New System.Drawing.Point(308, 270)
        Me.N24.Name = "N24"
        Me.N24.Size = New System.Drawing.Size(44, 20)
        Me.N24.TabIndex = 82
        '
        'N04
        '
        Me.N04.Location = New System.Drawing.Point(200, 270)
        Me.N04.Name = "N04"
        Me.N04.Size = New System.Drawing.Size(44, 20)
        Me.N04.TabIndex = 80
        Me.N04.TabStop = False
        Me.N04.Tag = "octet2"
        '
        'N14
        '
        Me.N14.Location = New System.Drawing.Point(254, 270)
        Me.N14.Name = "N14"
        Me.N14.Size = New System.Drawing.Size(44, 20)
        Me.N14.TabIndex = 81
        Me.N14.Tag = "octet3"
        '
        'TextBox180
        '
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.Location = New System.Drawing.Point(190, 269)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.ReadOnly = True
        Me.TextBox180.Size = New System.Drawing.Size(10, 22)
        Me.TextBox180.TabIndex = 171
        Me.TextBox180.TabStop = False
        Me.TextBox180.Tag = "Period"
        Me.TextBox180.Text = "."
        '
        'TextBox179
        '
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.Location = New System.Drawing.Point(244, 269)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.ReadOnly = True
        Me.TextBox179.Size = New System.Drawing.Size(10, 22)
        Me.TextBox179.TabIndex = 172
        Me.TextBox179.TabStop = False
        Me.TextBox179.Tag = "Period"
        Me.TextBox179.Text = "."
        '
        'TextBox178
        '
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.Location = New System.Drawing.Point(298, 269)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.ReadOnly = True
        Me.TextBox178.Size = New System.Drawing.Size(10, 22)
        Me.TextBox178.TabIndex = 173
        Me.TextBox178.TabStop = False
        Me.TextBox178.Tag = "Period"
        Me.TextBox178.Text = "."
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(367, 270)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(44, 20)
        Me.TextBox177.TabIndex = 83
        Me.TextBox177.TabStop = False
        Me.TextBox177.Tag = "octet1"
        '
        'F24
        '
        Me.F24.Location = New System.Drawing.Point(529, 270)
        Me.F24.Name = "F24"
        Me.F24.Size = New System.Drawing.Size(44, 20)
        Me.F24.TabIndex = 86
        '
        'F04
        '
        Me.F04.Location = New System.Drawing.Point(421, 270)
        Me.F04.Name = "F04"
        Me.F04.Size = New System.Drawing.Size(44, 20)
        Me.F04.TabIndex = 84
        Me.F04.TabStop = False
        Me.F04.Tag = "octet2"
        '
    End Sub

End Class
