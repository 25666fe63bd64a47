' Runs a practice sheet in which the user types numbers into many small text boxes and each box is
' checked against an expected value as it changes. Load locks most boxes, and markAnswer skips
' locked boxes, so only unlocked boxes are ever coloured. The tier and VLAN radio buttons decide
' which VLAN boxes are unlocked and how the row labels read. Every answer handler takes its array
' and cell from the sender's Name and passes the stored value to markAnswer, which turns the box
' light blue or light coral. GotFocus select-all and the period key moving focus let a dotted
' address be typed straight across the octet boxes.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls clearform first. Then it puts GroupBox4's text boxes not tagged "Period" back the way
    ''' Load leaves them: locked, out of tab order, emptied and greyed, so markAnswer ignores them
    ''' until they are unlocked again.
    ''' </summary>
    Private Sub clearFormButton_Click(sender As System.Object, e As System.EventArgs) Handles clearFormButton.Click
        clearform()

        For Each TB In GroupBox4.Controls
            If TB.tag <> "Period" And TypeOf TB Is TextBox Then
                TB.readonly = True
                TB.tabstop = False
                TB.text = ""
                TB.backcolor = SystemColors.Control
            End If
        Next
    End Sub
    Private Sub form1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Keys.OemPeriod is the main-keyboard period and Keys.Decimal the keypad one. Either moves
        ' focus to the next box in tab order, as Tab does, and suppressing the key keeps the dot
        ' out of the text. The form only sees these keys first when KeyPreview is on.
        If e.KeyCode = Keys.OemPeriod Or e.KeyCode = Keys.Decimal Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.SuppressKeyPress = True

        End If
    End Sub

    Private Sub form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Yeah the GUI is really not very optmized for this. IT IS ANNOYING
        For Each ctl In Me.Controls
            ' Me.Controls holds only the form's direct children, so boxes inside vlanPanel and
            ' GroupBox2 to GroupBox5 are missed here; that is why each container gets its own loop
            ' below. Boxes tagged "Period" or "start" stay editable.
            If Not ctl.tag = "Period" And Not ctl.tag = "start" And TypeOf ctl Is TextBox Then
                ctl.readonly = True
                ctl.tabstop = False

            End If
        Next

        ' This loop checks neither type nor tag, so every control in vlanPanel must expose
        ' ReadOnly and TabStop. They stay locked until twoVlanRadio or threeVlanRadio opens them.
        For Each Vlans In vlanPanel.Controls
            Vlans.readonly = True
            Vlans.tabstop = False
        Next

        ' Unlike the top-level loop, a box tagged "start" inside a group box is locked too; only
        ' "Period" is exempt. Greying the locked boxes also keeps them apart from the blue and
        ' coral marks.
        For Each TB In GroupBox2.Controls
            If TB.tag <> "Period" And TypeOf TB Is TextBox Then
                TB.readonly = True
                TB.tabstop = False
                TB.backcolor = SystemColors.Control
            End If
        Next

        For Each TB In GroupBox3.Controls
            If TB.tag <> "Period" And TypeOf TB Is TextBox Then
                TB.readonly = True
                TB.tabstop = False
                TB.backcolor = SystemColors.Control
            End If
        Next
        For Each TB In GroupBox4.Controls
            If TB.tag <> "Period" And TypeOf TB Is TextBox Then
                TB.readonly = True
                TB.tabstop = False
                TB.backcolor = SystemColors.Control
            End If
        Next

        For Each TB In GroupBox5.Controls
            If TB.tag <> "Period" And TypeOf TB Is TextBox Then
                TB.readonly = True
                TB.tabstop = False
                TB.backcolor = SystemColors.Control
            End If
        Next

        ' Called only after every container has been locked.
        fillUserSubnetArray()

    End Sub

    Private Sub OctetTextbox1_GotFocus(sender As Object, e As System.EventArgs) Handles OctetTextbox1.GotFocus
        ' Selecting the whole text on focus means typing replaces the old entry instead of adding
        ' to it. With the period key jumping to the next box, each octet of a dotted address
        ' overwrites its own box.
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
    ''' <summary>
    ''' The prefix box gets the same select-all, so a new prefix length replaces the old one.
    ''' </summary>
    Private Sub cidrTextbox_GotFocus(sender As Object, e As System.EventArgs) Handles cidrTextbox.GotFocus
        cidrTextbox.SelectionStart = 0
        cidrTextbox.SelectionLength = cidrTextbox.Text.Length
    End Sub

    Private Sub noVlanRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles noVlanRadio.CheckedChanged
        ' With no VLANs, every VLAN box is locked and emptied, and the rows in boxes 3 and 4 get
        ' distinct labels: Subnet 0, 1 and 2.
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
                ' Any box whose Name contains a 3 is locked and cleared; every other VLAN box is
                ' opened and put in tab order. All six labels in boxes 3 and 4 then read "Subnet
                ' 0".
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
        ' The unlock waits for the check, but the relabelling below sits outside the If, so it
        ' also runs when this radio is being unchecked. It is the only VLAN handler that touches
        ' the box2 labels.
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
            ' Besides locking and emptying the branch B box, it disables every control in
            ' numberOfVlansGroupBox. Checking noVlanRadio then raises its CheckedChanged, which
            ' locks the VLAN boxes, unless it was already checked.
            branchBTextBox.ReadOnly = True
            branchBTextBox.Text = ""
            For Each numVlans In numberOfVlansGroupBox.Controls
                numVlans.Enabled = False
            Next
            noVlanRadio.Checked = True

        End If
    End Sub
    Private Sub threeTierRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles threeTierRadio.CheckedChanged
        If threeTierRadio.Checked = True Then
            ' Unlocks branch B and enables the VLAN-count controls, but leaves whichever VLAN
            ' radio is checked as it is.
            branchBTextBox.ReadOnly = False
            For Each numVlans In numberOfVlansGroupBox.Controls
                numVlans.Enabled = True
            Next
        End If
    End Sub

    Private Sub firstTierBit_TextChanged(sender As Object, e As System.EventArgs) Handles sub0Bit.TextChanged
        ' Each prefix-bit box is compared with a single stored value rather than an array cell.
        markAnswer(sub0Bit, firstTierCorrectCidr)
    End Sub

    Private Sub secondTierBit_TextChanged(sender As Object, e As System.EventArgs) Handles STB0.TextChanged
        markAnswer(STB0, secondTierCorrectCidr)
    End Sub

    Private Sub thirdTierBit_TextChanged(sender As Object, e As System.EventArgs) Handles TTB0.TextChanged
        markAnswer(TTB0, thirdTierCorrectCidr)
    End Sub

    Private Sub WAN_TextChanged(sender As System.Object, e As System.EventArgs) Handles WAN0.TextChanged, WAN1.TextChanged
        ' Both WAN boxes share this handler and always expect the fixed value 30.
        markAnswer(sender, 30)
    End Sub

    Private Sub firstTierNetwork_TextChanged(sender As System.Object, e As System.EventArgs) _
    Handles N00.TextChanged, N01.TextChanged, N02.TextChanged, N03.TextChanged, N04.TextChanged, N05.TextChanged, _
    N06.TextChanged, N10.TextChanged, N11.TextChanged, N12.TextChanged, N13.TextChanged, N14.TextChanged, N15.TextChanged, N16.TextChanged, N20.TextChanged, N21.TextChanged, N22.TextChanged, N23.TextChanged, N24.TextChanged, N25.TextChanged, N26.TextChanged

        ' N12 gives i = "1" and j = "2". The strings are converted to indexes on the late-bound
        ' call, so the box reads firstTierNetwork(1, 2). The handled names cover rows 0 to 2 and
        ' columns 0 to 6.
        Dim i = sender.name.substring(1, 1)
        Dim j = sender.name.substring(2, 1)
        markAnswer(sender, firstTierNetwork(i, j))
    End Sub


    Private Sub secondTierNetwork_TextChanged(sender As System.Object, e As System.EventArgs) Handles STN00.TextChanged, STN01.TextChanged, _
    STN02.TextChanged, STN10.TextChanged, STN11.TextChanged, STN12.TextChanged, _
    STN20.TextChanged, STN21.TextChanged, STN22.TextChanged

        ' "STN" takes three characters, so the digits sit at positions 3 and 4; STN21 reads
        ' secondTierNetwork(2, 1).
        Dim i = sender.name.substring(3, 1)
        Dim j = sender.name.substring(4, 1)
        markAnswer(sender, secondTierNetwork(i, j))
    End Sub

    ''' <summary>
    ''' Marks an answer box: empty, non-numeric or read-only boxes are skipped and keep whatever
    ''' colour they had, so locked boxes are never marked; otherwise the box turns light blue where
    ''' its text equals the expected value and light coral where not.
    ''' </summary>
    Private Sub markAnswer(box As Object, expected As Integer)
        ' The empty first branch is how a box is left unchanged. The ElseIf only runs on numeric
        ' text, and comparing that text with an Integer converts it to a number, so "030" matches
        ' 30 just as "30" does.
        If box.text = "" Or Not IsNumeric(box.text) Or box.readonly = True Then
        ElseIf box.text = expected Then
            box.BackColor = Color.LightBlue
        Else
            box.backcolor = Color.LightCoral
        End If
    End Sub

    Private Sub firstTierHost_TextChanged(sender As System.Object, e As System.EventArgs) _
    Handles F00.TextChanged, F01.TextChanged, F02.TextChanged, F03.TextChanged, F04.TextChanged, F05.TextChanged, F06.TextChanged, F10.TextChanged, F11.TextChanged, _
    F12.TextChanged, F13.TextChanged, F14.TextChanged, F15.TextChanged, F16.TextChanged, F20.TextChanged, F21.TextChanged, F22.TextChanged, F23.TextChanged, _
    F24.TextChanged, F25.TextChanged, F26.TextChanged, L00.TextChanged, L01.TextChanged, L02.TextChanged, L03.TextChanged, L04.TextChanged, L05.TextChanged, _
    L06.TextChanged, L10.TextChanged, L11.TextChanged, L12.TextChanged, L13.TextChanged, L14.TextChanged, L15.TextChanged, L16.TextChanged, L20.TextChanged, _
    L21.TextChanged, L22.TextChanged, L23.TextChanged, L24.TextChanged, L25.TextChanged, L26.TextChanged, B00.TextChanged, B01.TextChanged, B02.TextChanged, _
    B03.TextChanged, B04.TextChanged, B05.TextChanged, B06.TextChanged, B10.TextChanged, B11.TextChanged, B12.TextChanged, B13.TextChanged, B14.TextChanged, _
    B15.TextChanged, B16.TextChanged, B20.TextChanged, B21.TextChanged, B22.TextChanged, B23.TextChanged, B24.TextChanged, B25.TextChanged, B26.TextChanged

        ' The letter picks the array and the two digits the cell, as for the network boxes, so
        ' L12 reads firstTierLastHost(1, 2).
        Dim i = sender.name.substring(1, 1)
        Dim j = sender.name.substring(2, 1)
        ' All handled names begin with F, L or B, so one of the three cases always matches.
        Select Case sender.name.substring(0, 1)
            Case "F"
                markAnswer(sender, firstTierFirstHost(i, j))
            Case "L"
                markAnswer(sender, firstTierLastHost(i, j))
            Case "B"
                markAnswer(sender, firstTierBroadcast(i, j))
        End Select
    End Sub

    ''' <summary>
    ''' The three mask boxes index a one-dimensional array, so only the single digit after S is
    ''' read.
    ''' </summary>
    Private Sub firstTierMask_TextChanged(sender As System.Object, e As System.EventArgs) Handles S0.TextChanged, S1.TextChanged, S2.TextChanged
        ' S1 reads firstTierSubnetMask(1).
        markAnswer(sender, firstTierSubnetMask(sender.name.substring(1, 1)))
    End Sub

    Private Sub siteTierAnswer_TextChanged(sender As System.Object, e As System.EventArgs) _
    Handles STF00.TextChanged, STF01.TextChanged, STF02.TextChanged, STF10.TextChanged, STF11.TextChanged, STF12.TextChanged, STF20.TextChanged, STF21.TextChanged, STF22.TextChanged, _
    STL00.TextChanged, STL01.TextChanged, STL02.TextChanged, STL10.TextChanged, STL11.TextChanged, STL12.TextChanged, STL20.TextChanged, STL21.TextChanged, STL22.TextChanged, _
    STB00.TextChanged, STB01.TextChanged, STB02.TextChanged, STB10.TextChanged, STB11.TextChanged, STB12.TextChanged, STB20.TextChanged, STB21.TextChanged, STB22.TextChanged, _
    STS00.TextChanged, STS10.TextChanged, STS20.TextChanged, _
    TTN00.TextChanged, TTN01.TextChanged, TTN02.TextChanged, TTN10.TextChanged, TTN11.TextChanged, TTN12.TextChanged, TTN20.TextChanged, TTN21.TextChanged, TTN22.TextChanged, _
    TTF00.TextChanged, TTF01.TextChanged, TTF02.TextChanged, TTF10.TextChanged, TTF11.TextChanged, TTF12.TextChanged, TTF20.TextChanged, TTF21.TextChanged, TTF22.TextChanged, _
    TTL00.TextChanged, TTL01.TextChanged, TTL02.TextChanged, TTL10.TextChanged, TTL11.TextChanged, TTL12.TextChanged, TTL20.TextChanged, TTL21.TextChanged, TTL22.TextChanged, _
    TTB00.TextChanged, TTB01.TextChanged, TTB02.TextChanged, TTB10.TextChanged, TTB11.TextChanged, TTB12.TextChanged, TTB20.TextChanged, TTB21.TextChanged, TTB22.TextChanged, _
    TTS00.TextChanged, TTS10.TextChanged, TTS20.TextChanged

        ' "ST" picks the second tier's arrays and "TT" the third's; the letter after it picks the
        ' array and the next two digits the cell, so STL21 reads secondTierLastHost(2, 1), and the
        ' mask boxes TTS00, TTS10 and TTS20 read thirdTierSubnetMask(0), (1) and (2). The second
        ' tier's network boxes have their own handler.
        Dim second As Boolean = sender.name.StartsWith("ST")
        ' The digits sit at positions 3 and 4 for both the "ST" and "TT" prefixes, because both
        ' prefixes are two letters.
        Dim i = sender.name.substring(3, 1)
        Dim j = sender.name.substring(4, 1)
        Select Case sender.name.substring(2, 1)
            Case "N"
                ' Only TTN boxes reach this case, so it reads the third tier's array without
                ' checking second.
                markAnswer(sender, thirdTierNetwork(i, j))
            Case "F"
                ' If() picks the whole array first and then indexes it, so one line serves both
                ' tiers.
                markAnswer(sender, If(second, secondTierFirstHost, thirdTierFirstHost)(i, j))
            Case "L"
                markAnswer(sender, If(second, secondTierLastHost, thirdTierLastHost)(i, j))
            Case "B"
                markAnswer(sender, If(second, secondTierBroadcast, thirdTierBroadcast)(i, j))
            Case "S"
                ' The mask arrays are one-dimensional, so only i, the first digit, picks the
                ' entry; in STS10 that gives secondTierSubnetMask(1).
                markAnswer(sender, If(second, secondTierSubnetMask, thirdTierSubnetMask)(i))
        End Select
    End Sub

    Private Sub wanAnswer_TextChanged(sender As System.Object, e As System.EventArgs) _
    Handles WANN00.TextChanged, WANN01.TextChanged, WANN10.TextChanged, WANN11.TextChanged, WANN20.TextChanged, WANN21.TextChanged, WANF00.TextChanged, WANF01.TextChanged, WANF10.TextChanged, WANF11.TextChanged, _
    WANF20.TextChanged, WANF21.TextChanged, WANL00.TextChanged, WANL01.TextChanged, WANL10.TextChanged, WANL11.TextChanged, WANL20.TextChanged, WANL21.TextChanged, WANB00.TextChanged, WANB01.TextChanged, _
    WANB10.TextChanged, WANB11.TextChanged, WANB20.TextChanged, WANB21.TextChanged, WANS00.TextChanged, WANS01.TextChanged, WANS10.TextChanged, WANS11.TextChanged, WANS20.TextChanged, WANS21.TextChanged

        ' After "WAN" come the letter, the octet and the link. fillWANArray keeps each link's
        ' network in rows 1-3, first host in 4-6, last host in 7-9, broadcast in 10-12 and mask
        ' in 13-15, so WANL21 reads wanArray(7 + 2, 1).
        Dim octet As Integer = sender.name.substring(4, 1)
        Dim link As Integer = sender.name.substring(5, 1)
        ' IndexOf maps N, F, L, B and S to 0 through 4, and each letter covers three rows. WANB11
        ' gives 1 + 3 * 3 + 1 = row 11, column 1. The letter must be one of the five, or IndexOf
        ' returns -1 and the row falls back by three.
        markAnswer(sender, wanArray(1 + 3 * "NFLBS".IndexOf(sender.name.substring(3, 1)) + octet, link))
    End Sub

End Class
