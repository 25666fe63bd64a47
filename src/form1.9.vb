Imports System.Drawing.Drawing2D
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    Private Sub clearFormButton_Click(sender As System.Object, e As System.EventArgs) Handles clearFormButton.Click
        clearform()

        ' Clearing the form also relocks this group's answer boxes and empties them, back to the
        ' state they had on load.
        For Each MaskOctets In GroupBox4.Controls
            ' Period boxes are skipped so the dots between octets stay as they are.
            If MaskOctets.tag <> "Period" And TypeOf MaskOctets Is TextBox Then
                MaskOctets.readonly = True
                MaskOctets.tabstop = False
                MaskOctets.text = ""
                MaskOctets.backcolor = SystemColors.Control
            End If
        Next
    End Sub
    Private Sub form1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key code 190 is the main-keyboard period and Keys.Decimal the keypad one. Either moves
        ' focus to the next octet box, and suppressing the key keeps the dot out of the text. The
        ' form only sees these keys first when KeyPreview is on.
        If e.KeyCode = 190 Or e.KeyCode = Keys.Decimal Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
            e.SuppressKeyPress = True

        End If
    End Sub

    Private Sub form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Yeah the GUI is really not very optmized for this. IT IS ANNOYING
        For Each clickingIsAnnoying In Me.Controls
            ' Only boxes tagged "start" stay editable on load. Boxes tagged "Period" are the dots
            ' between octets and are left alone.
            If Not clickingIsAnnoying.tag = "Period" And Not clickingIsAnnoying.tag = "start" And TypeOf clickingIsAnnoying Is TextBox Then
                clickingIsAnnoying.readonly = True
                clickingIsAnnoying.tabstop = False

            End If
        Next

        ' Every VLAN box starts locked until a VLAN count is chosen.
        For Each Vlans In vlanPanel.Controls
            Vlans.readonly = True
            Vlans.tabstop = False
        Next

        For Each MaskOctets In GroupBox2.Controls
            If MaskOctets.tag <> "Period" And TypeOf MaskOctets Is TextBox Then
                MaskOctets.readonly = True
                MaskOctets.tabstop = False
                MaskOctets.backcolor = SystemColors.Control
            End If
        Next

        For Each MaskOctets In GroupBox3.Controls
            If MaskOctets.tag <> "Period" And TypeOf MaskOctets Is TextBox Then
                MaskOctets.readonly = True
                MaskOctets.tabstop = False
                MaskOctets.backcolor = SystemColors.Control
            End If
        Next
        For Each MaskOctets In GroupBox4.Controls
            If MaskOctets.tag <> "Period" And TypeOf MaskOctets Is TextBox Then
                MaskOctets.readonly = True
                MaskOctets.tabstop = False
                MaskOctets.backcolor = SystemColors.Control
            End If
        Next

        For Each MaskOctets In GroupBox5.Controls
            If MaskOctets.tag <> "Period" And TypeOf MaskOctets Is TextBox Then
                MaskOctets.readonly = True
                MaskOctets.tabstop = False
                MaskOctets.backcolor = SystemColors.Control
            End If
        Next

        fillUserSubnetArray()

    End Sub

    Private Sub OctetTextbox1_GotFocus(sender As Object, e As System.EventArgs) Handles OctetTextbox1.GotFocus
        ' Selecting all the text on focus lets a tabbed-in value be typed over, with no need to
        ' clear it first.
        OctetTextbox1.SelectionStart = 0
        OctetTextbox1.SelectionLength = OctetTextbox1.Text.Length
    End Sub

    Private Sub OctetTextbox2_GotFocus(sender As Object, e As System.EventArgs) Handles OctetTextbox2.GotFocus
        OctetTextbox2.SelectionStart = 0
        OctetTextbox2.SelectionLength = OctetTextbox2.Text.Length
    End Sub
    Private Sub OctetTextbox3_GotFocus(sender As Object, e As System.EventArgs) Handles OctetTextbox3.GotFocus
        OctetTextbox3.SelectionStart = 0
        OctetTextbox3.SelectionLength = OctetTextbox3.Text.Length
    End Sub
    Private Sub OctetTextbox4_GotFocus(sender As Object, e As System.EventArgs) Handles OctetTextbox4.GotFocus
        OctetTextbox4.SelectionStart = 0
        OctetTextbox4.SelectionLength = OctetTextbox4.Text.Length
    End Sub
    Private Sub cidrTextbox_GotFocus(sender As Object, e As System.EventArgs) Handles cidrTextbox.GotFocus
        cidrTextbox.SelectionStart = 0
        cidrTextbox.SelectionLength = cidrTextbox.Text.Length
    End Sub

    Private Sub noVlanRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles noVlanRadio.CheckedChanged
        If noVlanRadio.Checked = True Then
            For Each vlan In vlanPanel.Controls
                vlan.readonly = True
                vlan.tabstop = False
                vlan.text = ""
            Next
            box3Label0.Text = "Subnet 0"
            box3Label1.Text = "Subnet 1"
            box3Label2.Text = "Subnet 2"
            box4Label0.Text = "Subnet 0"
            box4Label1.Text = "Subnet 1"
            box4Label2.Text = "Subnet 2"
        End If
    End Sub

    Private Sub twoVlanRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles twoVlanRadio.CheckedChanged
        If twoVlanRadio.Checked = True Then
            For Each vlan In vlanPanel.Controls
                ' In two-VLAN mode, any VLAN box whose name contains "3" stays locked. Other VLAN
                ' box names must not contain that digit.
                If vlan.Name.contains("3") Then
                    vlan.readonly = True
                    vlan.tabstop = False
                    vlan.text = ""
                Else
                    vlan.readonly = False
                    vlan.tabstop = True
                End If
            Next
            box3Label0.Text = "Subnet 0"
            box3Label1.Text = "Subnet 0"
            box3Label2.Text = "Subnet 0"
            box4Label0.Text = "Subnet 0"
            box4Label1.Text = "Subnet 0"
            box4Label2.Text = "Subnet 0"
        End If
    End Sub

    Private Sub threeVlanRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles threeVlanRadio.CheckedChanged
        If threeVlanRadio.Checked = True Then
            For Each vlan In vlanPanel.Controls
                vlan.readonly = False
                vlan.tabstop = True
            Next
        End If
        box2Label0.Text = "Subnet 0"
        box2Label1.Text = "Subnet 0"
        box2Label2.Text = "Subnet 0"
        box3Label0.Text = "Subnet 0"
        box3Label1.Text = "Subnet 0"
        box3Label2.Text = "Subnet 0"
        box4Label0.Text = "Subnet 0"
        box4Label1.Text = "Subnet 0"
        box4Label2.Text = "Subnet 0"
    End Sub

    Private Sub twoTierRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles twoTierRadio.CheckedChanged
        If twoTierRadio.Checked = True Then
            branchBTextBox.ReadOnly = True
            branchBTextBox.Text = ""
            For Each numVlans In numberOfVlansGroupBox.Controls
                numVlans.Enabled = False
            Next
            ' Two tiers allow no VLANs. Checking this radio runs its handler, which empties and
            ' locks the VLAN boxes and resets the labels.
            noVlanRadio.Checked = True

        End If
    End Sub
    Private Sub threeTierRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles threeTierRadio.CheckedChanged
        If threeTierRadio.Checked = True Then
            ' Three tiers need the second branch and a VLAN choice, so both are unlocked again.
            branchBTextBox.ReadOnly = False
            For Each numVlans In numberOfVlansGroupBox.Controls
                numVlans.Enabled = True
            Next
        End If
    End Sub

    Private Sub firstTierBit_TextChanged(sender As Object, e As System.EventArgs) Handles sub0Bit.TextChanged
        ' Clearing the box leaves its last colour in place rather than resetting it.
        If sub0Bit.Text <> Nothing Then
            If sub0Bit.Text = firstTierCorrectCidr Then
                sub0Bit.BackColor = Color.LightBlue
            Else
                sub0Bit.BackColor = Color.LightCoral
            End If
        End If
    End Sub

    Private Sub secondTierBit_TextChanged(sender As Object, e As System.EventArgs) Handles STB0.TextChanged
        If STB0.Text <> Nothing Then
            If STB0.Text = secondTierCorrectCidr Then
                STB0.BackColor = Color.LightBlue
            Else
                STB0.BackColor = Color.LightCoral
            End If
        End If
    End Sub

    Private Sub thirdTierBit_TextChanged(sender As Object, e As System.EventArgs) Handles TTB0.TextChanged
        If TTB0.Text <> Nothing Then
            If TTB0.Text = thirdTierCorrectCidr Then
                TTB0.BackColor = Color.LightBlue
            Else
                TTB0.BackColor = Color.LightCoral
            End If
        End If
    End Sub

    Private Sub WAN_TextChanged(sender As System.Object, e As System.EventArgs) Handles WAN0.TextChanged, WAN1.TextChanged
        If Not sender.Text = Nothing Then
            ' A WAN link always expects /30: four addresses, two usable hosts, one for each end of
            ' the link.
            If sender.Text = 30 Then
                sender.BackColor = Color.LightBlue
            Else
                sender.BackColor = Color.LightCoral
            End If
        End If
    End Sub

    Private Sub firstTierNetwork_TextChanged(sender As System.Object, e As System.EventArgs) _
    Handles N00.TextChanged, N01.TextChanged, N02.TextChanged, N03.TextChanged, N04.TextChanged, N05.TextChanged, _
    N06.TextChanged, N10.TextChanged, N11.TextChanged, N12.TextChanged, N13.TextChanged, N14.TextChanged, N15.TextChanged, N16.TextChanged, N20.TextChanged, N21.TextChanged, N22.TextChanged, N23.TextChanged, N24.TextChanged, N25.TextChanged, N26.TextChanged

        ' Empty, non-numeric or read-only boxes are skipped and keep whatever colour they had, so
        ' locked boxes are never marked.
        If sender.text = "" Or Not IsNumeric(sender.text) Or sender.readonly = True Then
        Else
            ' The two digits after the "N" prefix pick the array cell, so N12 reads
            ' firstTierNetwork(1, 2). Renaming these boxes, or giving them two-digit indices,
            ' breaks the lookup.
            Dim i = sender.name.substring(1, 1)
            Dim j = sender.name.substring(2, 1)
            If sender.text = firstTierNetwork(i, j) Then
                sender.BackColor = Color.LightBlue
            Else
                sender.backcolor = Color.LightCoral
            End If
        End If
    End Sub


    Private Sub secondTierNetwork_TextChanged(sender As System.Object, e As System.EventArgs) Handles STN00.TextChanged, STN01.TextChanged, _
    STN02.TextChanged, STN10.TextChanged, STN11.TextChanged, STN12.TextChanged, _
    STN20.TextChanged, STN21.TextChanged, STN22.TextChanged

        ' Empty, non-numeric or read-only boxes are skipped and keep their colour, as in the first
        ' tier.
        If sender.text = "" Or Not IsNumeric(sender.text) Or sender.readonly = True Then
        Else
            ' The digits after the three-letter "STN" prefix are read the same way, so STN21 reads
            ' secondTierNetwork(2, 1).
            Dim i = sender.name.substring(3, 1)
            Dim j = sender.name.substring(4, 1)
            If sender.text = secondTierNetwork(i, j) Then
                sender.BackColor = Color.LightBlue
            Else
                sender.backcolor = Color.LightCoral
            End If
        End If
    End Sub


End Class
