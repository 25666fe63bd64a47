''' <summary>
''' Checks the form shown once startup finishes: its title, that N00 and STN00 are read-only while
''' cidrTextbox is editable, and two userSubnet entries.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartOpensTheMainFormAfterItsLoad()
        Run(Sub()
                Dim form = My.Forms.form1
                Assert.True(form.Visible)
                Assert.Equal("Subnet Practice Form", form.Text)
                Assert.True(form.N00.ReadOnly)
                Assert.True(form.STN00.ReadOnly)
                Assert.False(form.cidrTextbox.ReadOnly)
                Assert.Equal(254, userSubnet(1, 24))
                Assert.Equal(192, userSubnet(3, 26))
            End Sub)
    End Sub

End Class
