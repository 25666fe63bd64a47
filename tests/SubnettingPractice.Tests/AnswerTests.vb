''' <summary>
''' 192.168.1.0/24 with HQ 50 and Branch A 20 (and Branch B 10 for three tiers) gives HQ /26
''' subnets .0, .64, .128 and .192 in the first tier.
''' </summary>
Public Class AnswerTests

    <Fact>
    Sub FirstTierAnswersAreMarked()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Run(Sub()
                ' A box name joins a field letter, an octet index (0 for the second octet, 1 the
                ' third, 2 the fourth) and a row, so N21 is row 1's fourth-octet network.
                AssertMarks("sub0Bit", "26", "25")
                AssertMarks("N21", "64", "65")
                AssertMarks("F21", "65", "64")
                AssertMarks("L21", "126", "127")
                AssertMarks("B21", "127", "128")
                AssertMarks("S2", "192", "255")
                AssertMarks("B23", "255", "254")
            End Sub)
    End Sub

    ''' <summary>
    ''' 200 hosts need 254 addresses, a /24, so the mask's third octet is 255 and its fourth is 0.
    ''' </summary>
    <Fact>
    Sub FirstTierMaskOfASlash24Subnet()
        Assert.Empty(FillForm("172.16.0.0/16", "200", "20"))
        Run(Sub()
                AssertMarks("S1", "255", "254")
                AssertMarks("S2", "0", "255")
            End Sub)
    End Sub

    ''' <summary>A /24 block in a /16 (200 hosts), and /26 blocks that carry into the third octet (50 hosts).</summary>
    <Theory>
    <InlineData("200", "B11", "1", "0")>
    <InlineData("50", "B24", "63", "255")>
    Sub LaterFirstTierBroadcastsAreMarked(hq As String, box As String, right As String, wrong As String)
        Assert.Empty(FillForm("172.16.0.0/16", hq, "20"))
        Run(Sub() AssertMarks(box, right, wrong))
    End Sub

    <Fact>
    Sub SecondTierAnswersAreMarked()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Run(Sub()
                ' Row 1 (.64/26) goes to Branch A, whose 20 hosts take /27 blocks of 32 (.64 and
                ' .96), so the mask is 224.
                TypeFirstTierRow(1)
                Box("SF1").Text = "Branch A"
                AssertMarks("STB0", "27", "26")
                AssertMarks("STN20", "64", "96")
                AssertMarks("STN21", "96", "64")
                AssertMarks("STF20", "65", "64")
                AssertMarks("STL21", "126", "127")
                AssertMarks("STB21", "127", "126")
                AssertMarks("STS20", "224", "192")
            End Sub)
    End Sub

    <Fact>
    Sub ThirdTierAnswersAreMarked()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20", "10"))
        Run(Sub()
                Assert.Equal("Branch B", My.Forms.form1.GroupBox4.Text)
                ' Row 2 (.128/26) goes to Branch B, whose 10 hosts take /28 blocks of 16: block 1
                ' spans 144 to 159, block 2 starts at 160, and the mask is 240.
                TypeFirstTierRow(2)
                Box("SF2").Text = "Branch B"
                AssertMarks("TTB0", "28", "27")
                AssertMarks("TTN20", "128", "129")
                AssertMarks("TTN22", "160", "144")
                AssertMarks("TTF21", "145", "144")
                AssertMarks("TTL20", "142", "143")
                AssertMarks("TTB21", "159", "158")
                AssertMarks("TTS20", "240", "224")
            End Sub)
    End Sub

    <Fact>
    Sub WanAnswersAreMarked()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Run(Sub()
                ' Row 3 (.192/26) is cut into /30 blocks of 4, so block 1 runs from 196 to 199
                ' with hosts 197 and 198, and both prefix boxes expect 30.
                TypeFirstTierRow(3)
                Box("SF3").Text = "WAN"
                AssertMarks("WAN0", "30", "29")
                AssertMarks("WAN1", "30", "31")
                AssertMarks("WANN20", "192", "193")
                AssertMarks("WANN21", "196", "192")
                AssertMarks("WANF21", "197", "196")
                AssertMarks("WANL20", "194", "195")
                AssertMarks("WANB21", "199", "198")
                AssertMarks("WANS20", "252", "255")
            End Sub)
    End Sub

    <Fact>
    Sub EmptyNonNumericAndReadOnlyBoxesKeepTheirColour()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Run(Sub()
                AssertMarks("F21", "65", "64")
                ' Blank or non-numeric text leaves the last colour, a read-only box stays grey,
                ' and prefix boxes ignore "x".
                Box("F21").Text = ""
                Assert.Equal(Color.LightBlue, Box("F21").BackColor)
                Box("F21").Text = "sixty"
                Assert.Equal(Color.LightBlue, Box("F21").BackColor)
                Assert.True(Box("F24").ReadOnly)
                Box("F24").Text = "1"
                Assert.Equal(SystemColors.Control, Box("F24").BackColor)
                For Each bitBox In {"sub0Bit", "STB0", "TTB0", "WAN0"}
                    Dim colour = Box(bitBox).BackColor
                    Box(bitBox).Text = "x"
                    Assert.Equal(colour, Box(bitBox).BackColor)
                Next
            End Sub)
    End Sub

End Class
