''' <summary>
''' Drives Fill Form through the Program helpers and checks how it ranks sites by host count, works
''' out the first tier's prefix, and opens or locks answer rows. Faulty input must show exactly one
''' message and leave the answer boxes locked. An unusual source prefix shows a note and still fills
''' the form.
''' </summary>
Public Class FillFormTests

    <Fact>
    Sub FillFormRanksTheSitesAndOpensTheFirstTierRows()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Run(Sub()
                Dim form = My.Forms.form1
                Assert.Equal({"HQ", "Branch A"}, {form.GroupBox2.Text, form.GroupBox3.Text})
                ' 50 hosts need a /26, and a /24 holds four of them. So rows 0 to 3 open their
                ' fourth-octet boxes, the third-octet boxes stay locked at 1, and rows 4 to 6 stay
                ' shut.
                Assert.Equal(26UI, firstTierCorrectCidr)
                For row = 0 To 3
                    Assert.False(Box("N2" & row).ReadOnly)
                    Assert.True(Box("N1" & row).ReadOnly)
                    Assert.Equal("1", Box("N1" & row).Text)
                Next
                For row = 4 To 6
                    Assert.True(Box("N2" & row).ReadOnly)
                    Assert.True(Box("SF" & row).ReadOnly)
                Next
                Assert.True(Box("TTN20").ReadOnly)
            End Sub)
    End Sub

    ''' <summary>
    ''' The largest site goes first, and when HQ and Branch B tie at 1000, HQ stays ahead. 1000
    ''' hosts need a /22, and a third tier opens its rows.
    ''' </summary>
    <Theory>
    <InlineData("1000", "500", "200", "HQ", "Branch A", "Branch B")>
    <InlineData("200", "1000", "500", "Branch A", "Branch B", "HQ")>
    <InlineData("500", "200", "1000", "Branch B", "HQ", "Branch A")>
    <InlineData("1000", "500", "1000", "HQ", "Branch B", "Branch A")>
    Sub ThreeTiersAreRankedBySize(hq As String, branchA As String, branchB As String, first As String, second As String, third As String)
        Assert.Empty(FillForm("172.16.0.0/16", hq, branchA, branchB))
        Run(Sub()
                Dim form = My.Forms.form1
                Assert.Equal({first, second, third}, {form.GroupBox2.Text, form.GroupBox3.Text, form.GroupBox4.Text})
                Assert.True(firstTier >= secondTier AndAlso secondTier >= thirdTier)
                Assert.Equal(22UI, firstTierCorrectCidr)
                Assert.False(Box("TTN20").ReadOnly)
            End Sub)
    End Sub

    ''' <summary>
    ''' The faults are an empty or worded octet or count, 300 hosts against a /24's 254, a total of
    ''' 120+120+60 = 300, 200 hosts whose /24 equals the source, and a first octet of 5.
    ''' </summary>
    <Theory>
    <InlineData("192.168..0/24", "50", "20", Nothing, "Invalid or no input detected in the ""Subnet for Address:"" fields. Input must be a non-negative integer.")>
    <InlineData("192.168.one.0/24", "50", "20", Nothing, "Invalid or no input detected in the ""Subnet for Address:"" fields. Input must be a non-negative integer.")>
    <InlineData("192.168.1.0/24", "fifty", "20", Nothing, "Invalid or no input detected in the ""Total users:"" fields. Input must be a non-negative.")>
    <InlineData("192.168.1.0/24", "300", "20", Nothing, "One of the branch's total users exceeds the maximum number of users for what your trying to subnet for. The combined total for all branches should be under 254 users.")>
    <InlineData("192.168.1.0/24", "120", "120", "60", "The combined total number of users for all branches exceed the maximum number of users for what your trying to subnet for. The combined total for all branches should be under 254 users.")>
    <InlineData("192.168.1.0/24", "200", "20", Nothing, "The highest branch's subnet would equal the source subnet. There is no reason to subnet.")>
    <InlineData("192.168.1.0/40", "50", "20", Nothing, "Invalid or no input detected in the ""Total users:"" fields. Input must be a non-negative.")>
    <InlineData("5.168.1.0/24", "50", "20", Nothing, "Invalid input. Input must be within range 10-192 for the first octet.")>
    Sub AFaultShowsItsMessageAndUnlocksNothing(address As String, hq As String, branchA As String, branchB As String, message As String)
        Assert.Equal({message}, FillForm(address, hq, branchA, branchB))
        Run(Sub() Assert.True(Box("N20").ReadOnly))
    End Sub

    <Theory>
    <InlineData("192.168.1.0/26", "20", "10", 2, 1, 32)>
    <InlineData("10.0.0.0/15", "20000", "10000", 0, 2, 1)>
    Sub APrefixOtherThan8Or16Or24IsNotedAndStillFills(address As String, hq As String, branchA As String, octet As Integer, slot As Integer, network As Integer)
        Assert.Equal({"Note: Subnetting from anything except /8, /16, /24 networks may not work correctly. (I'm looking into it.)"}, FillForm(address, hq, branchA))
        Run(Sub()
                Assert.Equal("HQ", My.Forms.form1.GroupBox2.Text)
                Assert.False(Box("N20").ReadOnly)
                Assert.Equal(network, firstTierNetwork(octet, slot))
            End Sub)
    End Sub

    <Fact>
    Sub ATwoTierFillAfterAThreeTierOneCountsNoThirdTier()
        ' If the earlier 200 for Branch B still counted, 50+20+200 = 270 would exceed 254 and
        ' raise a fault.
        Assert.Empty(FillForm("172.16.0.0/16", "1000", "500", "200"))
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
    End Sub

End Class
