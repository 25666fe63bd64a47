''' <summary>
''' Opens the About, How To and Cheat Sheet boxes from the main form's menu and checks what each
''' shows. Each test closes the box it opened before the shared form moves on.
''' </summary>
Public Class HelpTests

    <Fact>
    Sub AboutShowsTitleVersionAndDescription()
        Run(Sub()
                My.Forms.form1.AboutToolStripMenuItem.PerformClick()
                Dim about = My.Forms.AboutBox
                Assert.True(about.Visible)
                Assert.Equal("Subnetting Practice", about.TitleLabel.Text)
                Assert.Equal("Version 1.0.0.0", about.VersionLabel.Text)
                Assert.StartsWith("Practice subnetting", about.DescriptionLabel.Text)
                ' OK disposes the About box, and the next click shows a fresh default instance
                ' from My.Forms.
                about.OKButton.PerformClick()
                Assert.True(about.IsDisposed)
                My.Forms.form1.AboutToolStripMenuItem.PerformClick()
                Assert.True(My.Forms.AboutBox.Visible)
                My.Forms.AboutBox.Close()
            End Sub)
    End Sub

    <Fact>
    Sub HowToUseShowsTheSteps()
        Run(Sub()
                My.Forms.form1.HowToToolStripMenuItem1.PerformClick()
                Dim howTo = My.Forms.HowToBox
                Assert.True(howTo.Visible)
                Assert.True(howTo.HowToTextBox.ReadOnly)
                Assert.Contains("Fill Form", howTo.HowToTextBox.Text)
                howTo.Close()
            End Sub)
    End Sub

    <Fact>
    Sub CheatSheetListsEachPrefixFromUserSubnet()
        Run(Sub()
                My.Forms.form1.CheatSheetToolStripMenuItem.PerformClick()
                Dim sheet = My.Forms.CheatSheetBox
                Assert.True(sheet.Visible)
                ' There is one row per prefix from /8 to /32, 25 in all, so /26 sits at index 18
                ' with mask 192, blocks of 64 and 62 hosts.
                Assert.Equal(25, sheet.CheatSheetList.Items.Count)
                Dim row26 = sheet.CheatSheetList.Items(26 - 8).SubItems
                Assert.Equal({"/26", "192", "64", "62"}, {row26(0).Text, row26(1).Text, row26(2).Text, row26(3).Text})
                sheet.Close()
            End Sub)
    End Sub

End Class
