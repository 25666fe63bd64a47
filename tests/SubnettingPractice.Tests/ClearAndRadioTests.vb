''' <summary>
''' Checks the Clear Form button and the network-type and VLAN radios on the shared main form. Each
''' radio change locks or unlocks inputs, empties the ones it locks, and relabels subnet boxes.
''' Since Run reuses one form, each test first sets the radios it relies on.
''' </summary>
Public Class ClearAndRadioTests

    <Fact>
    Sub ClearFormEmptiesAndRelocksTheAnswers()
        Assert.Empty(FillForm("192.168.1.0/24", "50", "20", "10"))
        Run(Sub()
                AssertMarks("N21", "64", "65")
                Box("TTB0").Text = "28"
                ' Clearing empties, relocks and greys every tier's answer boxes but keeps the
                ' typed address.
                My.Forms.form1.clearFormButton.PerformClick()
                For Each name In {"N21", "N11", "TTB0", "STN20"}
                    Assert.Equal("", Box(name).Text)
                    Assert.True(Box(name).ReadOnly)
                    Assert.Equal(SystemColors.Control, Box(name).BackColor)
                Next
                Assert.Equal("192", My.Forms.form1.OctetTextbox1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub NetworkTypeRadiosLockTheThirdSite()
        Run(Sub()
                Dim form = My.Forms.form1
                form.threeTierRadio.Checked = True
                Assert.False(form.branchBTextBox.ReadOnly)
                Assert.True(form.twoVlanRadio.Enabled)
                form.branchBTextBox.Text = "10"
                ' A Branch B count and a two-VLAN choice are set first, so that switching back to
                ' 2-Tier can be seen to clear the count, disable two VLANs and fall back to no
                ' VLAN.
                form.twoVlanRadio.Checked = True
                form.twoTierRadio.Checked = True
                Assert.True(form.branchBTextBox.ReadOnly)
                Assert.Equal("", form.branchBTextBox.Text)
                Assert.False(form.twoVlanRadio.Enabled)
                Assert.True(form.noVlanRadio.Checked)
            End Sub)
    End Sub

    <Fact>
    Sub VlanRadiosLockUnlockAndRelabel()
        Run(Sub()
                Dim form = My.Forms.form1
                form.threeTierRadio.Checked = True
                form.twoVlanRadio.Checked = True
                Assert.False(form.hqVlan2TextBox.ReadOnly)
                Assert.True(form.hqVlan3TextBox.ReadOnly)
                Assert.Equal("Subnet 0", form.box3Label1.Text)
                ' Two VLANs open only the second HQ VLAN box and three open the third as well. No
                ' VLAN then clears what was typed and restores the Subnet 1 and Subnet 2 labels.
                form.threeVlanRadio.Checked = True
                Assert.False(form.hqVlan3TextBox.ReadOnly)
                Assert.Equal("Subnet 0", form.box2Label2.Text)
                form.hqVlan3TextBox.Text = "7"
                form.noVlanRadio.Checked = True
                Assert.True(form.hqVlan2TextBox.ReadOnly)
                Assert.Equal("", form.hqVlan3TextBox.Text)
                Assert.Equal({"Subnet 1", "Subnet 2"}, {form.box3Label1.Text, form.box4Label2.Text})
            End Sub)
    End Sub

End Class
