''' <summary>
''' Checks what choosing a site in a selection box does to the practice form. Each test fills the
''' form with an address and host counts and requires FillForm to return nothing. It then types a
''' row of answers and picks a site inside Run or Messages. Finally it reads back the table the row
''' is copied into, the strikeout that marks used rows, and the subnet arrays worked out for the
''' second-tier, third-tier and WAN tables.
''' </summary>
Public Class SubnetForTests

    ''' <summary>
    ''' With HQ 50, Branch A 20 and Branch B 10 in 3-Tier, the tables are titled HQ, Branch A and
    ''' Branch B; WAN always goes to GroupBox5. Row r's network is 192.168.1.(64 r).
    ''' </summary>
    <Theory>
    <InlineData("HQ", "GroupBox2", "U0", 0)>
    <InlineData("Branch A", "GroupBox3", "U1", 1)>
    <InlineData("Branch B", "GroupBox4", "U2", 2)>
    <InlineData("WAN", "GroupBox5", "U3", 3)>
    Sub SubnetForCopiesTheRowIntoItsTable(site As String, table As String, prefix As String, row As Integer)
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20", "10"))
        Assert.Empty(Messages(Sub()
                                  TypeFirstTierRow(row)
                                  Box("SF" & row).Text = site
                                  Dim copied = My.Forms.form1.Controls.Find(table, False)(0).Controls
                                  ' Cells ending 00, 01, 02, 03, 12 and 15 hold the prefix, the
                                  ' network's last three octets, the broadcast's and the mask's
                                  ' last octet; for WAN, row 3, that is 192 and 255.
                                  Assert.Equal({"26", "168", "1", (64 * row).ToString(), (64 * row + 63).ToString(), "192"},
                                               {copied(prefix & "00").Text, copied(prefix & "01").Text, copied(prefix & "02").Text, copied(prefix & "03").Text, copied(prefix & "12").Text, copied(prefix & "15").Text})
                                  Assert.True(Box("N2" & row).Font.Strikeout)
                                  Assert.True(Box("B1" & row).Font.Strikeout)
                                  ' Mod binds tighter than &, so row 3 checks N20; the
                                  ' neighbouring row must keep its plain font.
                                  Assert.False(Box("N2" & (row + 1) Mod 4).Font.Strikeout)
                              End Sub))
    End Sub

    <Fact>
    Sub BranchAInTheSecondTierWorksOutItsSubnets()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Run(Sub()
                TypeFirstTierRow(1)
                Box("SF1").Text = "Branch A"
                ' 20 hosts need 5 host bits (32 addresses leave 30 usable, 16 only 14), so the
                ' prefix is 32 - 5 = 27.
                Assert.Equal(27UI, secondTierCorrectCidr)
                Assert.Equal({168, 1, 64, 168, 1, 96}, {secondTierNetwork(0, 0), secondTierNetwork(1, 0), secondTierNetwork(2, 0), secondTierNetwork(0, 1), secondTierNetwork(1, 1), secondTierNetwork(2, 1)})
                Assert.Equal({95, 127}, {secondTierBroadcast(2, 0), secondTierBroadcast(2, 1)})
                ' A /26 holds only two /27s, so slot 2 gets 257 and STN22 is locked.
                Assert.Equal(257, secondTierNetwork(2, 2))
                Assert.True(Box("STN22").ReadOnly)
            End Sub)
    End Sub

    ''' <summary>
    ''' Octets are the address's second to fourth; "257.257.257" marks a slot that is not listed.
    ''' </summary>
    <Theory>
    <InlineData("192.168.0.0/24", "50", "10", Nothing, 1, "Branch A", 2, "168.0.96", "168.0.111")>
    <InlineData("192.168.0.0/24", "50", "20", "10", 2, "Branch B", 2, "168.0.160", "168.0.175")>
    <InlineData("192.168.128.0/24", "100", "50", Nothing, 0, "Branch A", 1, "168.128.64", "168.128.127")>
    <InlineData("172.16.0.0/16", "1000", "200", Nothing, 0, "Branch A", 1, "16.1.0", "16.1.255")>
    <InlineData("172.16.0.0/16", "500", "100", Nothing, 0, "Branch A", 2, "16.1.0", "16.1.127")>
    <InlineData("192.168.1.0/24", "50", "40", Nothing, 0, "Branch A", 1, "257.257.257", "257.257.257")>
    Sub ASiteTableListsTheSubnetsOfItsRow(address As String, hq As String, branchA As String, branchB As String, row As Integer, site As String, slot As Integer, network As String, broadcast As String)
        Assert.Empty(FillForm(address, hq, branchA, branchB))
        Run(Sub()
                TypeFirstTierRow(row)
                Box("SF" & row).Text = site
                ' The third-tier arrays are read only when GroupBox4 carries the chosen site's
                ' title.
                Dim third = My.Forms.form1.GroupBox4.Text = site
                Dim networks = If(third, thirdTierNetwork, secondTierNetwork)
                Dim broadcasts = If(third, thirdTierBroadcast, secondTierBroadcast)
                Assert.Equal({network, broadcast}, {String.Join(".", networks(0, slot), networks(1, slot), networks(2, slot)), String.Join(".", broadcasts(0, slot), broadcasts(1, slot), broadcasts(2, slot))})
            End Sub)
    End Sub

    <Theory>
    <InlineData("F21", "SF1", "HQ")>
    <InlineData("STF21", "STSF1", "WAN")>
    Sub NonNumericTextInTheRowIsReported(answer As String, subnetFor As String, site As String)
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Dim shown = Messages(Sub()
                                 Box(answer).Text = "x"
                                 Box(subnetFor).Text = site
                                 ' A non-numeric answer rejects the selection, which is not kept.
                                 Assert.Equal("", Box(subnetFor).Text)
                             End Sub)
        Assert.Equal({"Invalid input detected in the relevant fields."}, shown)
    End Sub

    <Fact>
    Sub WanInASiteTableCopiesItsColumnIntoTheWanTable()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20"))
        Run(Sub()
                TypeFirstTierRow(1)
                Box("SF1").Text = "Branch A"
                For Each answer In {("STN", secondTierNetwork), ("STF", secondTierFirstHost), ("STL", secondTierLastHost), ("STB", secondTierBroadcast)}
                    Box(answer.Item1 & "21").Text = answer.Item2(2, 1)
                Next
                Box("STSF1").Text = "WAN"
                Assert.Equal({"27", "96", "127"}, {Box("U300").Text, Box("U303").Text, Box("U312").Text})
                Assert.True(Box("STN21").Font.Strikeout)
                ' The WAN block is split into /30s: 96 to 99 with mask 252, then 100 to 103.
                Assert.Equal({96, 97, 98, 99, 252}, {wanArray(3, 0), wanArray(6, 0), wanArray(9, 0), wanArray(12, 0), wanArray(15, 0)})
                Assert.Equal({100, 101, 102, 103}, {wanArray(3, 1), wanArray(6, 1), wanArray(9, 1), wanArray(12, 1)})
                ' A later WAN choice leaves the first copy in place.
                Box("FTSF0").Text = "WAN"
                Assert.Equal({"27", "96"}, {Box("U300").Text, Box("U303").Text})
                Assert.Equal(96, wanArray(3, 0))
            End Sub)
    End Sub

End Class
