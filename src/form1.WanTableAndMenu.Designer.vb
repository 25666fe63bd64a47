Partial Class form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        'TextBox90
        '
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(451, 19)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(10, 22)
        Me.TextBox90.TabIndex = 908
        Me.TextBox90.TabStop = False
        Me.TextBox90.Tag = "Period"
        Me.TextBox90.Text = "."
        '
        'TextBox95
        '
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(505, 19)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(10, 22)
        Me.TextBox95.TabIndex = 909
        Me.TextBox95.TabStop = False
        Me.TextBox95.Tag = "Period"
        Me.TextBox95.Text = "."
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(571, 20)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(44, 20)
        Me.TextBox104.TabIndex = 896
        Me.TextBox104.TabStop = False
        Me.TextBox104.Tag = "octet1"
        '
        'U309
        '
        Me.U309.Location = New System.Drawing.Point(733, 20)
        Me.U309.Name = "U309"
        Me.U309.Size = New System.Drawing.Size(44, 20)
        Me.U309.TabIndex = 899
        '
        'U307
        '
        Me.U307.Location = New System.Drawing.Point(625, 20)
        Me.U307.Name = "U307"
        Me.U307.Size = New System.Drawing.Size(44, 20)
        Me.U307.TabIndex = 897
        Me.U307.TabStop = False
        Me.U307.Tag = "octet2"
        '
        'U308
        '
        Me.U308.Location = New System.Drawing.Point(679, 20)
        Me.U308.Name = "U308"
        Me.U308.Size = New System.Drawing.Size(44, 20)
        Me.U308.TabIndex = 898
        Me.U308.Tag = "octet3"
        '
        'TextBox119
        '
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.Location = New System.Drawing.Point(615, 19)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(10, 22)
        Me.TextBox119.TabIndex = 910
        Me.TextBox119.TabStop = False
        Me.TextBox119.Tag = "Period"
        Me.TextBox119.Text = "."
        '
        'TextBox120
        '
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(669, 19)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(10, 22)
        Me.TextBox120.TabIndex = 911
        Me.TextBox120.TabStop = False
        Me.TextBox120.Tag = "Period"
        Me.TextBox120.Text = "."
        '
        'TextBox124
        '
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(723, 19)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(10, 22)
        Me.TextBox124.TabIndex = 912
        Me.TextBox124.TabStop = False
        Me.TextBox124.Tag = "Period"
        Me.TextBox124.Text = "."
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(794, 20)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(44, 20)
        Me.TextBox133.TabIndex = 900
        Me.TextBox133.TabStop = False
        Me.TextBox133.Tag = "octet1"
        '
        'U312
        '
        Me.U312.Location = New System.Drawing.Point(956, 20)
        Me.U312.Name = "U312"
        Me.U312.Size = New System.Drawing.Size(44, 20)
        Me.U312.TabIndex = 903
        '
        'U310
        '
        Me.U310.Location = New System.Drawing.Point(848, 20)
        Me.U310.Name = "U310"
        Me.U310.Size = New System.Drawing.Size(44, 20)
        Me.U310.TabIndex = 901
        Me.U310.TabStop = False
        Me.U310.Tag = "octet2"
        '
        'U311
        '
        Me.U311.Location = New System.Drawing.Point(902, 20)
        Me.U311.Name = "U311"
        Me.U311.Size = New System.Drawing.Size(44, 20)
        Me.U311.TabIndex = 902
        Me.U311.Tag = "octet3"
        '
        'TextBox153
        '
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(838, 19)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(10, 22)
        Me.TextBox153.TabIndex = 913
        Me.TextBox153.TabStop = False
        Me.TextBox153.Tag = "Period"
        Me.TextBox153.Text = "."
        '
        'TextBox154
        '
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.Location = New System.Drawing.Point(892, 19)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(10, 22)
        Me.TextBox154.TabIndex = 914
        Me.TextBox154.TabStop = False
        Me.TextBox154.Tag = "Period"
        Me.TextBox154.Text = "."
        '
        'TextBox162
        '
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(946, 19)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(10, 22)
        Me.TextBox162.TabIndex = 915
        Me.TextBox162.TabStop = False
        Me.TextBox162.Tag = "Period"
        Me.TextBox162.Text = "."
        '
        'U300
        '
        Me.U300.Location = New System.Drawing.Point(73, 20)
        Me.U300.Name = "U300"
        Me.U300.Size = New System.Drawing.Size(44, 20)
        Me.U300.TabIndex = 888
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1336, 24)
        Me.MenuStrip1.TabIndex = 887
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        Me.SaveAsToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SaveAsToolStripMenuItem1.Text = "Save as (coming soon)"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HowToToolStripMenuItem1, Me.CheatSheetToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HowToToolStripMenuItem1
        '
        Me.HowToToolStripMenuItem1.Name = "HowToToolStripMenuItem1"
        Me.HowToToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.HowToToolStripMenuItem1.Text = "How to Use"
        '
        'CheatSheetToolStripMenuItem
        '
        Me.CheatSheetToolStripMenuItem.Name = "CheatSheetToolStripMenuItem"
        Me.CheatSheetToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CheatSheetToolStripMenuItem.Text = "Cheat Sheet"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(1027, 95)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(225, 13)
        Me.Label25.TabIndex = 888
        Me.Label25.Text = "Tip: Use period to quickly TAB between fields."
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1336, 971)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.numberOfVlansGroupBox)
        Me.Controls.Add(Me.N20)
        Me.Controls.Add(Me.branchBTextBox)
        Me.Controls.Add(Me.hqTextBox)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.SF5)
        Me.Controls.Add(Me.SF6)
        Me.Controls.Add(Me.SF4)
        Me.Controls.Add(Me.SF3)
        Me.Controls.Add(Me.SF2)
        Me.Controls.Add(Me.SF1)
        Me.Controls.Add(Me.SF0)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.B15)
        Me.Controls.Add(Me.B05)
        Me.Controls.Add(Me.B25)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.L15)
        Me.Controls.Add(Me.L05)
        Me.Controls.Add(Me.L25)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.TextBox185)
        Me.Controls.Add(Me.TextBox217)
        Me.Controls.Add(Me.TextBox218)
        Me.Controls.Add(Me.F15)
        Me.Controls.Add(Me.F05)
        Me.Controls.Add(Me.F25)
        Me.Controls.Add(Me.TextBox222)
        Me.Controls.Add(Me.TextBox223)
        Me.Controls.Add(Me.TextBox224)
        Me.Controls.Add(Me.TextBox225)
        Me.Controls.Add(Me.N15)
        Me.Controls.Add(Me.N05)
        Me.Controls.Add(Me.N25)
        Me.Controls.Add(Me.TextBox229)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.branchATextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.clearFormButton)
        Me.Controls.Add(Me.TextBox193)
        Me.Controls.Add(Me.TextBox194)
        Me.Controls.Add(Me.TextBox195)
        Me.Controls.Add(Me.B16)
        Me.Controls.Add(Me.B06)
        Me.Controls.Add(Me.B26)
        Me.Controls.Add(Me.TextBox199)
        Me.Controls.Add(Me.TextBox200)
        Me.Controls.Add(Me.TextBox201)
        Me.Controls.Add(Me.TextBox202)
        Me.Controls.Add(Me.L16)
        Me.Controls.Add(Me.L06)
        Me.Controls.Add(Me.L26)
        Me.Controls.Add(Me.TextBox206)
        Me.Controls.Add(Me.TextBox207)
        Me.Controls.Add(Me.TextBox208)
        Me.Controls.Add(Me.TextBox209)
        Me.Controls.Add(Me.F16)
        Me.Controls.Add(Me.F06)
        Me.Controls.Add(Me.F26)
        Me.Controls.Add(Me.TextBox213)
        Me.Controls.Add(Me.TextBox214)
        Me.Controls.Add(Me.TextBox215)
        Me.Controls.Add(Me.TextBox216)
        Me.Controls.Add(Me.N16)
        Me.Controls.Add(Me.N06)
        Me.Controls.Add(Me.N26)
        Me.Controls.Add(Me.sub5Octet1Network)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.B14)
        Me.Controls.Add(Me.B04)
        Me.Controls.Add(Me.B24)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.L14)
        Me.Controls.Add(Me.L04)
        Me.Controls.Add(Me.L24)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.F14)
        Me.Controls.Add(Me.F04)
        Me.Controls.Add(Me.F24)
        Me.Controls.Add(Me.TextBox177)
        Me.Controls.Add(Me.TextBox178)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.N14)
        Me.Controls.Add(Me.N04)
        Me.Controls.Add(Me.N24)
        Me.Controls.Add(Me.sub4Octet1Network)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.B13)
        Me.Controls.Add(Me.B03)
        Me.Controls.Add(Me.B23)
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.L13)
        Me.Controls.Add(Me.L03)
        Me.Controls.Add(Me.L23)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.F13)
        Me.Controls.Add(Me.F03)
        Me.Controls.Add(Me.F23)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.N13)
        Me.Controls.Add(Me.N03)
        Me.Controls.Add(Me.N23)
        Me.Controls.Add(Me.sub3Octet1Network)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.B12)
        Me.Controls.Add(Me.B02)
        Me.Controls.Add(Me.B22)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.L12)
        Me.Controls.Add(Me.L02)
        Me.Controls.Add(Me.L22)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.TextBox99)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.F12)
        Me.Controls.Add(Me.F02)
        Me.Controls.Add(Me.F22)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.N12)
        Me.Controls.Add(Me.N02)
        Me.Controls.Add(Me.N22)
        Me.Controls.Add(Me.sub2Octet1Network)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.B11)
        Me.Controls.Add(Me.B01)
        Me.Controls.Add(Me.B21)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.L11)
        Me.Controls.Add(Me.L01)
        Me.Controls.Add(Me.L21)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.F11)
        Me.Controls.Add(Me.F01)
        Me.Controls.Add(Me.F21)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.N11)
        Me.Controls.Add(Me.N01)
        Me.Controls.Add(Me.N21)
        Me.Controls.Add(Me.sub1Octet1Network)
        Me.Controls.Add(Me.sub0Bit)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.S1)
        Me.Controls.Add(Me.S0)
        Me.Controls.Add(Me.S2)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.B10)
        Me.Controls.Add(Me.B00)
        Me.Controls.Add(Me.B20)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.L10)
        Me.Controls.Add(Me.L00)
        Me.Controls.Add(Me.L20)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.F10)
        Me.Controls.Add(Me.F00)
        Me.Controls.Add(Me.F20)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.N10)
        Me.Controls.Add(Me.N00)
        Me.Controls.Add(Me.sub0Octet1Network)
        Me.Controls.Add(Me.bitLabel)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Network)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.newSubnetButton)
        Me.Controls.Add(Me.cidrTextbox)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.OctetTextbox3)
        Me.Controls.Add(Me.OctetTextbox2)
        Me.Controls.Add(Me.OctetTextbox4)
        Me.Controls.Add(Me.OctetTextbox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.vlanPanel)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "form1"
        Me.Tag = "start"
        Me.Text = "Subnet Practice Form"
        Me.vlanPanel.ResumeLayout(False)
        Me.vlanPanel.PerformLayout()
        Me.numberOfVlansGroupBox.ResumeLayout(False)
        Me.numberOfVlansGroupBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
