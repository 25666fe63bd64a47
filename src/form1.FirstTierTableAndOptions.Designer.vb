Partial Class form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'F14
        '
        Me.F14.Location = New System.Drawing.Point(475, 270)
        Me.F14.Name = "F14"
        Me.F14.Size = New System.Drawing.Size(44, 20)
        Me.F14.TabIndex = 85
        Me.F14.Tag = "octet3"
        '
        'TextBox173
        '
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.Location = New System.Drawing.Point(411, 269)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Size = New System.Drawing.Size(10, 22)
        Me.TextBox173.TabIndex = 178
        Me.TextBox173.TabStop = False
        Me.TextBox173.Tag = "Period"
        Me.TextBox173.Text = "."
        '
        'TextBox172
        '
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(465, 269)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(10, 22)
        Me.TextBox172.TabIndex = 179
        Me.TextBox172.TabStop = False
        Me.TextBox172.Tag = "Period"
        Me.TextBox172.Text = "."
        '
        'TextBox171
        '
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.Location = New System.Drawing.Point(519, 269)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(10, 22)
        Me.TextBox171.TabIndex = 180
        Me.TextBox171.TabStop = False
        Me.TextBox171.Tag = "Period"
        Me.TextBox171.Text = "."
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(585, 270)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(44, 20)
        Me.TextBox170.TabIndex = 87
        Me.TextBox170.TabStop = False
        Me.TextBox170.Tag = "octet1"
        '
        'L24
        '
        Me.L24.Location = New System.Drawing.Point(747, 270)
        Me.L24.Name = "L24"
        Me.L24.Size = New System.Drawing.Size(44, 20)
        Me.L24.TabIndex = 90
        '
        'L04
        '
        Me.L04.Location = New System.Drawing.Point(639, 270)
        Me.L04.Name = "L04"
        Me.L04.Size = New System.Drawing.Size(44, 20)
        Me.L04.TabIndex = 88
        Me.L04.TabStop = False
        Me.L04.Tag = "octet2"
        '
        'L14
        '
        Me.L14.Location = New System.Drawing.Point(693, 270)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(44, 20)
        Me.L14.TabIndex = 89
        Me.L14.Tag = "octet3"
        '
        'TextBox166
        '
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.Location = New System.Drawing.Point(629, 269)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(10, 22)
        Me.TextBox166.TabIndex = 185
        Me.TextBox166.TabStop = False
        Me.TextBox166.Tag = "Period"
        Me.TextBox166.Text = "."
        '
        'TextBox165
        '
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.Location = New System.Drawing.Point(683, 269)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(10, 22)
        Me.TextBox165.TabIndex = 186
        Me.TextBox165.TabStop = False
        Me.TextBox165.Tag = "Period"
        Me.TextBox165.Text = "."
        '
        'TextBox164
        '
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.Location = New System.Drawing.Point(737, 269)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.Size = New System.Drawing.Size(10, 22)
        Me.TextBox164.TabIndex = 187
        Me.TextBox164.TabStop = False
        Me.TextBox164.Tag = "Period"
        Me.TextBox164.Text = "."
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(808, 270)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(44, 20)
        Me.TextBox163.TabIndex = 91
        Me.TextBox163.TabStop = False
        Me.TextBox163.Tag = "octet1"
        '
        'B24
        '
        Me.B24.Location = New System.Drawing.Point(970, 270)
        Me.B24.Name = "B24"
        Me.B24.Size = New System.Drawing.Size(44, 20)
        Me.B24.TabIndex = 94
        '
        'B04
        '
        Me.B04.Location = New System.Drawing.Point(862, 270)
        Me.B04.Name = "B04"
        Me.B04.Size = New System.Drawing.Size(44, 20)
        Me.B04.TabIndex = 92
        Me.B04.TabStop = False
        Me.B04.Tag = "octet2"
        '
        'B14
        '
        Me.B14.Location = New System.Drawing.Point(916, 270)
        Me.B14.Name = "B14"
        Me.B14.Size = New System.Drawing.Size(44, 20)
        Me.B14.TabIndex = 93
        Me.B14.Tag = "octet3"
        '
        'TextBox159
        '
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(852, 269)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(10, 22)
        Me.TextBox159.TabIndex = 192
        Me.TextBox159.TabStop = False
        Me.TextBox159.Tag = "Period"
        Me.TextBox159.Text = "."
        '
        'TextBox158
        '
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(906, 269)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(10, 22)
        Me.TextBox158.TabIndex = 193
        Me.TextBox158.TabStop = False
        Me.TextBox158.Tag = "Period"
        Me.TextBox158.Text = "."
        '
        'TextBox157
        '
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(960, 269)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(10, 22)
        Me.TextBox157.TabIndex = 194
        Me.TextBox157.TabStop = False
        Me.TextBox157.Tag = "Period"
        Me.TextBox157.Text = "."
        '
        'sub5Octet1Network
        '
        Me.sub5Octet1Network.Location = New System.Drawing.Point(146, 340)
        Me.sub5Octet1Network.Name = "sub5Octet1Network"
        Me.sub5Octet1Network.Size = New System.Drawing.Size(44, 20)
        Me.sub5Octet1Network.TabIndex = 111
        Me.sub5Octet1Network.TabStop = False
        Me.sub5Octet1Network.Tag = "octet1"
        '
        'N26
        '
        Me.N26.Location = New System.Drawing.Point(308, 340)
        Me.N26.Name = "N26"
        Me.N26.Size = New System.Drawing.Size(44, 20)
        Me.N26.TabIndex = 114
        '
        'N06
        '
        Me.N06.Location = New System.Drawing.Point(200, 340)
        Me.N06.Name = "N06"
        Me.N06.Size = New System.Drawing.Size(44, 20)
        Me.N06.TabIndex = 112
        Me.N06.TabStop = False
        Me.N06.Tag = "octet2"
        '
        'N16
        '
        Me.N16.Location = New System.Drawing.Point(254, 340)
        Me.N16.Name = "N16"
        Me.N16.Size = New System.Drawing.Size(44, 20)
        Me.N16.TabIndex = 113
        Me.N16.Tag = "octet3"
        '
        'TextBox216
        '
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox216.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox216.Location = New System.Drawing.Point(190, 339)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.ReadOnly = True
        Me.TextBox216.Size = New System.Drawing.Size(10, 22)
        Me.TextBox216.TabIndex = 207
        Me.TextBox216.TabStop = False
        Me.TextBox216.Tag = "Period"
        Me.TextBox216.Text = "."
        '
        'TextBox215
        '
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox215.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox215.Location = New System.Drawing.Point(244, 339)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.ReadOnly = True
        Me.TextBox215.Size = New System.Drawing.Size(10, 22)
        Me.TextBox215.TabIndex = 208
        Me.TextBox215.TabStop = False
        Me.TextBox215.Tag = "Period"
        Me.TextBox215.Text = "."
        '
        'TextBox214
        '
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox214.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox214.Location = New System.Drawing.Point(298, 339)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.ReadOnly = True
        Me.TextBox214.Size = New System.Drawing.Size(10, 22)
        Me.TextBox214.TabIndex = 209
        Me.TextBox214.TabStop = False
        Me.TextBox214.Tag = "Period"
        Me.TextBox214.Text = "."
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(367, 340)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(44, 20)
        Me.TextBox213.TabIndex = 115
        Me.TextBox213.TabStop = False
        Me.TextBox213.Tag = "octet1"
        '
        'F26
        '
        Me.F26.Location = New System.Drawing.Point(529, 340)
        Me.F26.Name = "F26"
        Me.F26.Size = New System.Drawing.Size(44, 20)
        Me.F26.TabIndex = 118
        '
        'F06
        '
        Me.F06.Location = New System.Drawing.Point(421, 340)
        Me.F06.Name = "F06"
        Me.F06.Size = New System.Drawing.Size(44, 20)
        Me.F06.TabIndex = 116
        Me.F06.TabStop = False
        Me.F06.Tag = "octet2"
        '
        'F16
        '
        Me.F16.Location = New System.Drawing.Point(475, 340)
        Me.F16.Name = "F16"
        Me.F16.Size = New System.Drawing.Size(44, 20)
        Me.F16.TabIndex = 117
        Me.F16.Tag = "octet3"
        '
        'TextBox209
        '
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox209.Location = New System.Drawing.Point(411, 339)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.ReadOnly = True
        Me.TextBox209.Size = New System.Drawing.Size(10, 22)
        Me.TextBox209.TabIndex = 214
        Me.TextBox209.TabStop = False
        Me.TextBox209.Tag = "Period"
        Me.TextBox209.Text = "."
        '
        'TextBox208
        '
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox208.Location = New System.Drawing.Point(465, 339)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.ReadOnly = True
        Me.TextBox208.Size = New System.Drawing.Size(10, 22)
        Me.TextBox208.TabIndex = 215
        Me.TextBox208.TabStop = False
        Me.TextBox208.Tag = "Period"
        Me.TextBox208.Text = "."
        '
        'TextBox207
        '
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(519, 339)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.ReadOnly = True
        Me.TextBox207.Size = New System.Drawing.Size(10, 22)
        Me.TextBox207.TabIndex = 216
        Me.TextBox207.TabStop = False
        Me.TextBox207.Tag = "Period"
        Me.TextBox207.Text = "."
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(585, 340)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(44, 20)
        Me.TextBox206.TabIndex = 119
        Me.TextBox206.TabStop = False
        Me.TextBox206.Tag = "octet1"
        '
        'L26
        '
        Me.L26.Location = New System.Drawing.Point(747, 340)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(44, 20)
        Me.L26.TabIndex = 122
        '
        'L06
        '
        Me.L06.Location = New System.Drawing.Point(639, 340)
        Me.L06.Name = "L06"
        Me.L06.Size = New System.Drawing.Size(44, 20)
        Me.L06.TabIndex = 120
        Me.L06.TabStop = False
        Me.L06.Tag = "octet2"
        '
        'L16
        '
        Me.L16.Location = New System.Drawing.Point(693, 340)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(44, 20)
        Me.L16.TabIndex = 121
        Me.L16.Tag = "octet3"
        '
        'TextBox202
        '
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(629, 339)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.ReadOnly = True
        Me.TextBox202.Size = New System.Drawing.Size(10, 22)
        Me.TextBox202.TabIndex = 221
        Me.TextBox202.TabStop = False
        Me.TextBox202.Tag = "Period"
        Me.TextBox202.Text = "."
        '
        'TextBox201
        '
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(683, 339)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.ReadOnly = True
        Me.TextBox201.Size = New System.Drawing.Size(10, 22)
        Me.TextBox201.TabIndex = 222
        Me.TextBox201.TabStop = False
        Me.TextBox201.Tag = "Period"
        Me.TextBox201.Text = "."
        '
        'TextBox200
        '
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.Location = New System.Drawing.Point(737, 339)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.ReadOnly = True
        Me.TextBox200.Size = New System.Drawing.Size(10, 22)
        Me.TextBox200.TabIndex = 223
        Me.TextBox200.TabStop = False
        Me.TextBox200.Tag = "Period"
        Me.TextBox200.Text = "."
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(808, 340)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(44, 20)
        Me.TextBox199.TabIndex = 123
        Me.TextBox199.TabStop = False
        Me.TextBox199.Tag = "octet1"
        '
        'B26
        '
        Me.B26.Location = New System.Drawing.Point(970, 340)
        Me.B26.Name = "B26"
        Me.B26.Size = New System.Drawing.Size(44, 20)
        Me.B26.TabIndex = 126
        '
        'B06
        '
        Me.B06.Location = New System.Drawing.Point(862, 340)
        Me.B06.Name = "B06"
        Me.B06.Size = New System.Drawing.Size(44, 20)
        Me.B06.TabIndex = 124
        Me.B06.TabStop = False
        Me.B06.Tag = "octet2"
        '
        'B16
        '
        Me.B16.Location = New System.Drawing.Point(916, 340)
        Me.B16.Name = "B16"
        Me.B16.Size = New System.Drawing.Size(44, 20)
        Me.B16.TabIndex = 125
        Me.B16.Tag = "octet3"
        '
        'TextBox195
        '
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.Location = New System.Drawing.Point(852, 339)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.ReadOnly = True
        Me.TextBox195.Size = New System.Drawing.Size(10, 22)
        Me.TextBox195.TabIndex = 228
        Me.TextBox195.TabStop = False
        Me.TextBox195.Tag = "Period"
        Me.TextBox195.Text = "."
        '
        'TextBox194
        '
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.Location = New System.Drawing.Point(906, 339)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.ReadOnly = True
        Me.TextBox194.Size = New System.Drawing.Size(10, 22)
        Me.TextBox194.TabIndex = 229
        Me.TextBox194.TabStop = False
        Me.TextBox194.Tag = "Period"
        Me.TextBox194.Text = "."
        '
        'TextBox193
        '
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.Location = New System.Drawing.Point(960, 339)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.ReadOnly = True
        Me.TextBox193.Size = New System.Drawing.Size(10, 22)
        Me.TextBox193.TabIndex = 230
        Me.TextBox193.TabStop = False
        Me.TextBox193.Tag = "Period"
        Me.TextBox193.Text = "."
        '
        'TextBox229
        '
        Me.TextBox229.Location = New System.Drawing.Point(146, 300)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(44, 20)
        Me.TextBox229.TabIndex = 95
        Me.TextBox229.TabStop = False
        Me.TextBox229.Tag = "octet1"
        '
        'N25
        '
        Me.N25.Location = New System.Drawing.Point(308, 300)
        Me.N25.Name = "N25"
        Me.N25.Size = New System.Drawing.Size(44, 20)
        Me.N25.TabIndex = 98
        '
        'N05
        '
        Me.N05.Location = New System.Drawing.Point(200, 300)
        Me.N05.Name = "N05"
        Me.N05.Size = New System.Drawing.Size(44, 20)
        Me.N05.TabIndex = 96
        Me.N05.TabStop = False
        Me.N05.Tag = "octet2"
        '
        'N15
        '
        Me.N15.Location = New System.Drawing.Point(254, 300)
        Me.N15.Name = "N15"
        Me.N15.Size = New System.Drawing.Size(44, 20)
        Me.N15.TabIndex = 97
        Me.N15.Tag = "octet3"
        '
        'TextBox225
        '
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox225.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox225.Location = New System.Drawing.Point(190, 299)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.ReadOnly = True
        Me.TextBox225.Size = New System.Drawing.Size(10, 22)
        Me.TextBox225.TabIndex = 251
        Me.TextBox225.TabStop = False
        Me.TextBox225.Tag = "Period"
        Me.TextBox225.Text = "."
        '
        'TextBox224
        '
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox224.Location = New System.Drawing.Point(244, 299)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.ReadOnly = True
        Me.TextBox224.Size = New System.Drawing.Size(10, 22)
        Me.TextBox224.TabIndex = 252
        Me.TextBox224.TabStop = False
        Me.TextBox224.Tag = "Period"
        Me.TextBox224.Text = "."
        '
        'TextBox223
        '
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox223.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox223.Location = New System.Drawing.Point(298, 299)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.ReadOnly = True
        Me.TextBox223.Size = New System.Drawing.Size(10, 22)
        Me.TextBox223.TabIndex = 253
        Me.TextBox223.TabStop = False
        Me.TextBox223.Tag = "Period"
        Me.TextBox223.Text = "."
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(367, 300)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(44, 20)
        Me.TextBox222.TabIndex = 99
        Me.TextBox222.TabStop = False
        Me.TextBox222.Tag = "octet1"
        '
        'F25
        '
        Me.F25.Location = New System.Drawing.Point(529, 300)
        Me.F25.Name = "F25"
        Me.F25.Size = New System.Drawing.Size(44, 20)
        Me.F25.TabIndex = 102
        '
        'F05
        '
        Me.F05.Location = New System.Drawing.Point(421, 300)
        Me.F05.Name = "F05"
        Me.F05.Size = New System.Drawing.Size(44, 20)
        Me.F05.TabIndex = 100
        Me.F05.TabStop = False
        Me.F05.Tag = "octet2"
        '
        'F15
        '
        Me.F15.Location = New System.Drawing.Point(475, 300)
        Me.F15.Name = "F15"
        Me.F15.Size = New System.Drawing.Size(44, 20)
        Me.F15.TabIndex = 101
        Me.F15.Tag = "octet3"
        '
        'TextBox218
        '
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox218.Location = New System.Drawing.Point(411, 299)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.ReadOnly = True
        Me.TextBox218.Size = New System.Drawing.Size(10, 22)
        Me.TextBox218.TabIndex = 258
        Me.TextBox218.TabStop = False
        Me.TextBox218.Tag = "Period"
        Me.TextBox218.Text = "."
        '
        'TextBox217
        '
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox217.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox217.Location = New System.Drawing.Point(465, 299)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.ReadOnly = True
        Me.TextBox217.Size = New System.Drawing.Size(10, 22)
        Me.TextBox217.TabIndex = 259
        Me.TextBox217.TabStop = False
        Me.TextBox217.Tag = "Period"
        Me.TextBox217.Text = "."
        '
        'TextBox185
        '
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.Location = New System.Drawing.Point(519, 299)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.ReadOnly = True
        Me.TextBox185.Size = New System.Drawing.Size(10, 22)
        Me.TextBox185.TabIndex = 260
        Me.TextBox185.TabStop = False
        Me.TextBox185.Tag = "Period"
        Me.TextBox185.Text = "."
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(585, 300)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(44, 20)
        Me.TextBox184.TabIndex = 103
        Me.TextBox184.TabStop = False
        Me.TextBox184.Tag = "octet1"
        '
        'L25
        '
        Me.L25.Location = New System.Drawing.Point(747, 300)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(44, 20)
        Me.L25.TabIndex = 106
        '
        'L05
        '
        Me.L05.Location = New System.Drawing.Point(639, 300)
        Me.L05.Name = "L05"
        Me.L05.Size = New System.Drawing.Size(44, 20)
        Me.L05.TabIndex = 104
        Me.L05.TabStop = False
        Me.L05.Tag = "octet2"
        '
        'L15
        '
        Me.L15.Location = New System.Drawing.Point(693, 300)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(44, 20)
        Me.L15.TabIndex = 105
        Me.L15.Tag = "octet3"
        '
        'TextBox149
        '
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(629, 299)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(10, 22)
        Me.TextBox149.TabIndex = 265
        Me.TextBox149.TabStop = False
        Me.TextBox149.Tag = "Period"
        Me.TextBox149.Text = "."
        '
        'TextBox148
        '
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(683, 299)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(10, 22)
        Me.TextBox148.TabIndex = 266
        Me.TextBox148.TabStop = False
        Me.TextBox148.Tag = "Period"
        Me.TextBox148.Text = "."
        '
        'TextBox147
        '
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(737, 299)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(10, 22)
        Me.TextBox147.TabIndex = 267
        Me.TextBox147.TabStop = False
        Me.TextBox147.Tag = "Period"
        Me.TextBox147.Text = "."
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(808, 300)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(44, 20)
        Me.TextBox146.TabIndex = 107
        Me.TextBox146.TabStop = False
        Me.TextBox146.Tag = "octet1"
        '
        'B25
        '
        Me.B25.Location = New System.Drawing.Point(970, 300)
        Me.B25.Name = "B25"
        Me.B25.Size = New System.Drawing.Size(44, 20)
        Me.B25.TabIndex = 110
        '
        'B05
        '
        Me.B05.Location = New System.Drawing.Point(862, 300)
        Me.B05.Name = "B05"
        Me.B05.Size = New System.Drawing.Size(44, 20)
        Me.B05.TabIndex = 108
        Me.B05.TabStop = False
        Me.B05.Tag = "octet2"
        '
        'B15
        '
        Me.B15.Location = New System.Drawing.Point(916, 300)
        Me.B15.Name = "B15"
        Me.B15.Size = New System.Drawing.Size(44, 20)
        Me.B15.TabIndex = 109
        Me.B15.Tag = "octet3"
        '
        'TextBox111
        '
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(852, 299)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(10, 22)
        Me.TextBox111.TabIndex = 272
        Me.TextBox111.TabStop = False
        Me.TextBox111.Tag = "Period"
        Me.TextBox111.Text = "."
        '
        'TextBox110
        '
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(906, 299)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(10, 22)
        Me.TextBox110.TabIndex = 273
        Me.TextBox110.TabStop = False
        Me.TextBox110.Tag = "Period"
        Me.TextBox110.Text = "."
        '
        'TextBox109
        '
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(960, 299)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(10, 22)
        Me.TextBox109.TabIndex = 274
        Me.TextBox109.TabStop = False
        Me.TextBox109.Tag = "Period"
        Me.TextBox109.Text = "."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(1254, 115)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 26)
        Me.Label17.TabIndex = 284
        Me.Label17.Text = "Sub/Use " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For:"
        '
        'SF5
        '
        Me.SF5.Location = New System.Drawing.Point(1257, 300)
        Me.SF5.Name = "SF5"
        Me.SF5.Size = New System.Drawing.Size(54, 20)
        Me.SF5.TabIndex = 132
        '
        'SF4
        '
        Me.SF4.Location = New System.Drawing.Point(1257, 270)
        Me.SF4.Name = "SF4"
        Me.SF4.Size = New System.Drawing.Size(54, 20)
        Me.SF4.TabIndex = 131
        '
        'SF3
        '
        Me.SF3.Location = New System.Drawing.Point(1257, 241)
        Me.SF3.Name = "SF3"
        Me.SF3.Size = New System.Drawing.Size(54, 20)
        Me.SF3.TabIndex = 130
        '
        'SF2
        '
        Me.SF2.Location = New System.Drawing.Point(1257, 212)
        Me.SF2.Name = "SF2"
        Me.SF2.Size = New System.Drawing.Size(54, 20)
        Me.SF2.TabIndex = 129
        '
        'SF1
        '
        Me.SF1.Location = New System.Drawing.Point(1257, 183)
        Me.SF1.Name = "SF1"
        Me.SF1.Size = New System.Drawing.Size(54, 20)
        Me.SF1.TabIndex = 128
        '
        'SF0
        '
        Me.SF0.Location = New System.Drawing.Point(1257, 154)
        Me.SF0.Name = "SF0"
        Me.SF0.Size = New System.Drawing.Size(54, 20)
        Me.SF0.TabIndex = 127
        '
        'SF6
        '
        Me.SF6.Location = New System.Drawing.Point(1257, 340)
        Me.SF6.Name = "SF6"
        Me.SF6.Size = New System.Drawing.Size(54, 20)
        Me.SF6.TabIndex = 133
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(512, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 286
        Me.Label18.Text = "VLAN:"
        '
        'TextBox45
        '
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(80, 152)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(10, 22)
        Me.TextBox45.TabIndex = 302
        Me.TextBox45.TabStop = False
        Me.TextBox45.Tag = "Period"
        Me.TextBox45.Text = "/"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(513, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 13)
        Me.Label19.TabIndex = 303
        Me.Label19.Text = "Total Hosts:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(513, 95)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 13)
        Me.Label20.TabIndex = 313
        Me.Label20.Text = "Users:"
        '
        'hqTextBox
        '
        Me.hqTextBox.Location = New System.Drawing.Point(736, 45)
        Me.hqTextBox.Name = "hqTextBox"
        Me.hqTextBox.Size = New System.Drawing.Size(57, 20)
        Me.hqTextBox.TabIndex = 335
        Me.hqTextBox.Tag = "start"
        '
        'branchBTextBox
        '
        Me.branchBTextBox.Location = New System.Drawing.Point(871, 45)
        Me.branchBTextBox.Name = "branchBTextBox"
        Me.branchBTextBox.Size = New System.Drawing.Size(57, 20)
        Me.branchBTextBox.TabIndex = 342
        Me.branchBTextBox.Tag = "start"
        '
        'hqVlan2TextBox
        '
        Me.hqVlan2TextBox.Location = New System.Drawing.Point(179, 24)
        Me.hqVlan2TextBox.Name = "hqVlan2TextBox"
        Me.hqVlan2TextBox.Size = New System.Drawing.Size(36, 20)
        Me.hqVlan2TextBox.TabIndex = 339
        Me.hqVlan2TextBox.Tag = "start"
        '
        'hqVlan1TextBox
        '
        Me.hqVlan1TextBox.Location = New System.Drawing.Point(137, 24)
        Me.hqVlan1TextBox.Name = "hqVlan1TextBox"
        Me.hqVlan1TextBox.Size = New System.Drawing.Size(36, 20)
        Me.hqVlan1TextBox.TabIndex = 340
        Me.hqVlan1TextBox.Tag = "start"
        '
        'hqVlan3TextBox
        '
        Me.hqVlan3TextBox.Location = New System.Drawing.Point(221, 24)
        Me.hqVlan3TextBox.Name = "hqVlan3TextBox"
        Me.hqVlan3TextBox.Size = New System.Drawing.Size(36, 20)
        Me.hqVlan3TextBox.TabIndex = 341
        Me.hqVlan3TextBox.Tag = "start"
        '
        'branchAVlan3TextBox
        '
        Me.branchAVlan3TextBox.Location = New System.Drawing.Point(85, 24)
        Me.branchAVlan3TextBox.Name = "branchAVlan3TextBox"
        Me.branchAVlan3TextBox.Size = New System.Drawing.Size(36, 20)
        Me.branchAVlan3TextBox.TabIndex = 334
        Me.branchAVlan3TextBox.Tag = "start"
        '
        'branchAVlan2TextBox
        '
        Me.branchAVlan2TextBox.Location = New System.Drawing.Point(43, 24)
        Me.branchAVlan2TextBox.Name = "branchAVlan2TextBox"
        Me.branchAVlan2TextBox.Size = New System.Drawing.Size(36, 20)
        Me.branchAVlan2TextBox.TabIndex = 316
        Me.branchAVlan2TextBox.Tag = "start"
        '
        'branchAVlan3
        '
        Me.branchAVlan3.Location = New System.Drawing.Point(85, 1)
        Me.branchAVlan3.Name = "branchAVlan3"
        Me.branchAVlan3.Size = New System.Drawing.Size(20, 20)
        Me.branchAVlan3.TabIndex = 295
        Me.branchAVlan3.Tag = "start"
        '
        'branchBVlan2TextBox
        '
        Me.branchBVlan2TextBox.Location = New System.Drawing.Point(314, 24)
        Me.branchBVlan2TextBox.Name = "branchBVlan2TextBox"
        Me.branchBVlan2TextBox.Size = New System.Drawing.Size(36, 20)
        Me.branchBVlan2TextBox.TabIndex = 346
        Me.branchBVlan2TextBox.Tag = "start"
        '
        'branchAVlan2
        '
        Me.branchAVlan2.Location = New System.Drawing.Point(51, 1)
        Me.branchAVlan2.Name = "branchAVlan2"
        Me.branchAVlan2.Size = New System.Drawing.Size(20, 20)
        Me.branchAVlan2.TabIndex = 294
        Me.branchAVlan2.Tag = "start"
        '
        'branchBVlan1TextBox
        '
        Me.branchBVlan1TextBox.Location = New System.Drawing.Point(272, 24)
        Me.branchBVlan1TextBox.Name = "branchBVlan1TextBox"
        Me.branchBVlan1TextBox.Size = New System.Drawing.Size(36, 20)
        Me.branchBVlan1TextBox.TabIndex = 347
        Me.branchBVlan1TextBox.Tag = "start"
        '
        'branchAVlan1
        '
        Me.branchAVlan1.Location = New System.Drawing.Point(17, 1)
        Me.branchAVlan1.Name = "branchAVlan1"
        Me.branchAVlan1.Size = New System.Drawing.Size(20, 20)
        Me.branchAVlan1.TabIndex = 293
        Me.branchAVlan1.Tag = "start"
        '
        'branchBVlan3TextBox
        '
        Me.branchBVlan3TextBox.Location = New System.Drawing.Point(356, 24)
        Me.branchBVlan3TextBox.Name = "branchBVlan3TextBox"
        Me.branchBVlan3TextBox.Size = New System.Drawing.Size(36, 20)
        Me.branchBVlan3TextBox.TabIndex = 348
        Me.branchBVlan3TextBox.Tag = "start"
        '
        'branchAVlan1TextBox
        '
        Me.branchAVlan1TextBox.Location = New System.Drawing.Point(1, 24)
        Me.branchAVlan1TextBox.Name = "branchAVlan1TextBox"
        Me.branchAVlan1TextBox.Size = New System.Drawing.Size(36, 20)
        Me.branchAVlan1TextBox.TabIndex = 333
        Me.branchAVlan1TextBox.Tag = "start"
        '
        'vlanPanel
        '
        Me.vlanPanel.Controls.Add(Me.branchAVlan1TextBox)
        Me.vlanPanel.Controls.Add(Me.branchBVlan3TextBox)
        Me.vlanPanel.Controls.Add(Me.hqVlan2TextBox)
        Me.vlanPanel.Controls.Add(Me.hqVlan1TextBox)
        Me.vlanPanel.Controls.Add(Me.branchAVlan1)
        Me.vlanPanel.Controls.Add(Me.hqVlan3TextBox)
        Me.vlanPanel.Controls.Add(Me.branchBVlan1TextBox)
        Me.vlanPanel.Controls.Add(Me.branchAVlan2)
        Me.vlanPanel.Controls.Add(Me.branchAVlan3TextBox)
        Me.vlanPanel.Controls.Add(Me.branchBVlan2TextBox)
        Me.vlanPanel.Controls.Add(Me.branchAVlan2TextBox)
        Me.vlanPanel.Controls.Add(Me.branchAVlan3)
        Me.vlanPanel.Location = New System.Drawing.Point(567, 68)
        Me.vlanPanel.Name = "vlanPanel"
        Me.vlanPanel.Size = New System.Drawing.Size(393, 51)
        Me.vlanPanel.TabIndex = 350
        '
        'N20
        '
        Me.N20.Location = New System.Drawing.Point(308, 155)
        Me.N20.Name = "N20"
        Me.N20.Size = New System.Drawing.Size(44, 20)
        Me.N20.TabIndex = 351
        '
        'twoVlanRadio
        '
        Me.twoVlanRadio.AutoSize = True
        Me.twoVlanRadio.Enabled = False
        Me.twoVlanRadio.Location = New System.Drawing.Point(5, 30)
        Me.twoVlanRadio.Name = "twoVlanRadio"
        Me.twoVlanRadio.Size = New System.Drawing.Size(67, 17)
        Me.twoVlanRadio.TabIndex = 352
        Me.twoVlanRadio.Text = "2 VLANs"
        Me.twoVlanRadio.UseVisualStyleBackColor = True
        '
        'threeVlanRadio
        '
        Me.threeVlanRadio.AutoSize = True
        Me.threeVlanRadio.Enabled = False
        Me.threeVlanRadio.Location = New System.Drawing.Point(5, 47)
        Me.threeVlanRadio.Name = "threeVlanRadio"
        Me.threeVlanRadio.Size = New System.Drawing.Size(67, 17)
        Me.threeVlanRadio.TabIndex = 353
        Me.threeVlanRadio.Text = "3 VLANs"
        Me.threeVlanRadio.UseVisualStyleBackColor = True
        '
        'noVlanRadio
        '
        Me.noVlanRadio.AutoSize = True
        Me.noVlanRadio.Checked = True
        Me.noVlanRadio.Enabled = False
        Me.noVlanRadio.Location = New System.Drawing.Point(5, 13)
        Me.noVlanRadio.Name = "noVlanRadio"
        Me.noVlanRadio.Size = New System.Drawing.Size(75, 17)
        Me.noVlanRadio.TabIndex = 354
        Me.noVlanRadio.TabStop = True
        Me.noVlanRadio.Text = "No VLANs"
        Me.noVlanRadio.UseVisualStyleBackColor = True
        '
        'twoTierRadio
        '
        Me.twoTierRadio.AutoSize = True
        Me.twoTierRadio.Checked = True
        Me.twoTierRadio.Location = New System.Drawing.Point(6, 14)
        Me.twoTierRadio.Name = "twoTierRadio"
        Me.twoTierRadio.Size = New System.Drawing.Size(52, 17)
        Me.twoTierRadio.TabIndex = 0
        Me.twoTierRadio.TabStop = True
        Me.twoTierRadio.Text = "2-Tier"
        Me.twoTierRadio.UseVisualStyleBackColor = True
        '
        'threeTierRadio
        '
        Me.threeTierRadio.AutoSize = True
        Me.threeTierRadio.Location = New System.Drawing.Point(6, 32)
        Me.threeTierRadio.Name = "threeTierRadio"
        Me.threeTierRadio.Size = New System.Drawing.Size(52, 17)
        Me.threeTierRadio.TabIndex = 1
        Me.threeTierRadio.Text = "3-Tier"
        Me.threeTierRadio.UseVisualStyleBackColor = True
        '
        'numberOfVlansGroupBox
        '
        Me.numberOfVlansGroupBox.Controls.Add(Me.threeVlanRadio)
        Me.numberOfVlansGroupBox.Controls.Add(Me.twoVlanRadio)
        Me.numberOfVlansGroupBox.Controls.Add(Me.noVlanRadio)
        Me.numberOfVlansGroupBox.Location = New System.Drawing.Point(411, 29)
        Me.numberOfVlansGroupBox.Name = "numberOfVlansGroupBox"
        Me.numberOfVlansGroupBox.Size = New System.Drawing.Size(89, 73)
        Me.numberOfVlansGroupBox.TabIndex = 355
        Me.numberOfVlansGroupBox.TabStop = False
        Me.numberOfVlansGroupBox.Text = "No. of VLANs"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.threeTierRadio)
        Me.GroupBox1.Controls.Add(Me.twoTierRadio)
        Me.GroupBox1.Location = New System.Drawing.Point(314, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(91, 59)
        Me.GroupBox1.TabIndex = 356
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Network Type"
        '
        'S2
        '
        Me.S2.Location = New System.Drawing.Point(1192, 154)
        Me.S2.Name = "S2"
        Me.S2.Size = New System.Drawing.Size(44, 20)
        Me.S2.TabIndex = 30
        '
        'S1
        '
        Me.S1.Location = New System.Drawing.Point(1138, 154)
        Me.S1.Name = "S1"
        Me.S1.Size = New System.Drawing.Size(44, 20)
        Me.S1.TabIndex = 29
        Me.S1.Tag = "subOctet3"
        '
        'S0
        '
        Me.S0.Location = New System.Drawing.Point(1084, 154)
        Me.S0.Name = "S0"
        Me.S0.Size = New System.Drawing.Size(44, 20)
        Me.S0.TabIndex = 28
        Me.S0.TabStop = False
        Me.S0.Tag = "subOctet2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.U000)
        Me.GroupBox2.Controls.Add(Me.FTB2)
        Me.GroupBox2.Controls.Add(Me.FTL02)
        Me.GroupBox2.Controls.Add(Me.FTL12)
        Me.GroupBox2.Controls.Add(Me.TextBox233)
        Me.GroupBox2.Controls.Add(Me.FTL22)
        Me.GroupBox2.Controls.Add(Me.FTB1)
        Me.GroupBox2.Controls.Add(Me.TextBox553)
        Me.GroupBox2.Controls.Add(Me.TextBox235)
        Me.GroupBox2.Controls.Add(Me.TextBox552)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.TextBox551)
        Me.GroupBox2.Controls.Add(Me.TextBox236)
        Me.GroupBox2.Controls.Add(Me.TextBox550)
        Me.GroupBox2.Controls.Add(Me.FTN11)
        Me.GroupBox2.Controls.Add(Me.TextBox549)
        Me.GroupBox2.Controls.Add(Me.U014)
        Me.GroupBox2.Controls.Add(Me.TextBox548)
        Me.GroupBox2.Controls.Add(Me.TextBox417)
        Me.GroupBox2.Controls.Add(Me.TextBox547)
        Me.GroupBox2.Controls.Add(Me.U013)
        Me.GroupBox2.Controls.Add(Me.TextBox546)
        Me.GroupBox2.Controls.Add(Me.FTN00)
        Me.GroupBox2.Controls.Add(Me.FTB22)
        Me.GroupBox2.Controls.Add(Me.U015)
        Me.GroupBox2.Controls.Add(Me.FTF12)
        Me.GroupBox2.Controls.Add(Me.FTN10)
        Me.GroupBox2.Controls.Add(Me.FTB02)
        Me.GroupBox2.Controls.Add(Me.U095)
        Me.GroupBox2.Controls.Add(Me.FTF02)
        Me.GroupBox2.Controls.Add(Me.TextBox423)
        Me.GroupBox2.Controls.Add(Me.FTB12)
        Me.GroupBox2.Controls.Add(Me.U003)
        Me.GroupBox2.Controls.Add(Me.FTF22)
        Me.GroupBox2.Controls.Add(Me.TextBox425)
        Me.GroupBox2.Controls.Add(Me.TextBox539)
        Me.GroupBox2.Controls.Add(Me.TextBox538)
        Me.GroupBox2.Controls.Add(Me.TextBox427)
        Me.GroupBox2.Controls.Add(Me.TextBox537)
        Me.GroupBox2.Controls.Add(Me.TextBox428)
        Me.GroupBox2.Controls.Add(Me.TextBox536)
        Me.GroupBox2.Controls.Add(Me.TextBox429)
        Me.GroupBox2.Controls.Add(Me.TextBox535)
        Me.GroupBox2.Controls.Add(Me.TextBox430)
        Me.GroupBox2.Controls.Add(Me.TextBox534)
        Me.GroupBox2.Controls.Add(Me.FTF20)
        Me.GroupBox2.Controls.Add(Me.FTN20)
        Me.GroupBox2.Controls.Add(Me.TextBox432)
        Me.GroupBox2.Controls.Add(Me.TextBox532)
        Me.GroupBox2.Controls.Add(Me.FTF00)
        Me.GroupBox2.Controls.Add(Me.TextBox531)
        Me.GroupBox2.Controls.Add(Me.U011)
        Me.GroupBox2.Controls.Add(Me.FTN12)
        Me.GroupBox2.Controls.Add(Me.FTF10)
        Me.GroupBox2.Controls.Add(Me.FTS20)
        Me.GroupBox2.Controls.Add(Me.U010)
        Me.GroupBox2.Controls.Add(Me.FTN03)
        Me.GroupBox2.Controls.Add(Me.TextBox437)
        Me.GroupBox2.Controls.Add(Me.FTS00)
        Me.GroupBox2.Controls.Add(Me.U012)
        Me.GroupBox2.Controls.Add(Me.FTN22)
        Me.GroupBox2.Controls.Add(Me.TextBox439)
        Me.GroupBox2.Controls.Add(Me.FTS10)
        Me.GroupBox2.Controls.Add(Me.U096)
        Me.GroupBox2.Controls.Add(Me.TextBox524)
        Me.GroupBox2.Controls.Add(Me.TextBox441)
        Me.GroupBox2.Controls.Add(Me.TextBox523)
        Me.GroupBox2.Controls.Add(Me.TextBox442)
        Me.GroupBox2.Controls.Add(Me.TextBox522)
        Me.GroupBox2.Controls.Add(Me.TextBox443)
        Me.GroupBox2.Controls.Add(Me.TextBox521)
        Me.GroupBox2.Controls.Add(Me.TextBox444)
        Me.GroupBox2.Controls.Add(Me.TextBox520)
        Me.GroupBox2.Controls.Add(Me.FTL20)
        Me.GroupBox2.Controls.Add(Me.TextBox519)
        Me.GroupBox2.Controls.Add(Me.TextBox446)
        Me.GroupBox2.Controls.Add(Me.TextBox518)
        Me.GroupBox2.Controls.Add(Me.FTL00)
        Me.GroupBox2.Controls.Add(Me.TextBox517)
        Me.GroupBox2.Controls.Add(Me.U008)
        Me.GroupBox2.Controls.Add(Me.FTB11)
        Me.GroupBox2.Controls.Add(Me.FTL10)
        Me.GroupBox2.Controls.Add(Me.FTS21)
        Me.GroupBox2.Controls.Add(Me.U007)
        Me.GroupBox2.Controls.Add(Me.FTB01)
        Me.GroupBox2.Controls.Add(Me.TextBox451)
        Me.GroupBox2.Controls.Add(Me.FTS01)
        Me.GroupBox2.Controls.Add(Me.U009)
        Me.GroupBox2.Controls.Add(Me.FTB21)
        Me.GroupBox2.Controls.Add(Me.TextBox453)
        Me.GroupBox2.Controls.Add(Me.FTS11)
        Me.GroupBox2.Controls.Add(Me.U097)
        Me.GroupBox2.Controls.Add(Me.TextBox510)
        Me.GroupBox2.Controls.Add(Me.TextBox455)
        Me.GroupBox2.Controls.Add(Me.TextBox509)
        Me.GroupBox2.Controls.Add(Me.TextBox456)
        Me.GroupBox2.Controls.Add(Me.TextBox508)
        Me.GroupBox2.Controls.Add(Me.TextBox457)
        Me.GroupBox2.Controls.Add(Me.TextBox507)
        Me.GroupBox2.Controls.Add(Me.TextBox458)
        Me.GroupBox2.Controls.Add(Me.TextBox506)
        Me.GroupBox2.Controls.Add(Me.FTB20)
        Me.GroupBox2.Controls.Add(Me.TextBox505)
    End Sub

End Class
