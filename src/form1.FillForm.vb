Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the address and user counts, ranks the sites by size into the tiers and group box
    ''' titles, then sets which answer boxes the learner may type in. Most failed checks show a
    ''' message and return early.
    ''' </summary>
    Private Sub newSubnetButton_Click(sender As Object, e As EventArgs) Handles newSubnetButton.Click

        clearform()

        Dim textBoxList As New List(Of Control)

        Try 'save user inputs
            ' Assigning text to the UInteger variables throws on empty, non-numeric or negative
            ' text (e.g. "-1" overflows), which is why the Catch asks for a non-negative integer.
            ' Octet 4 is range-checked straight from its textbox further down.
            userCidr = cidrTextbox.Text
            userOctet1 = OctetTextbox1.Text
            userOctet2 = OctetTextbox2.Text
            userOctet3 = OctetTextbox3.Text
            userOctet4 = OctetTextbox4.Text

        Catch ex As Exception
            MsgBox("Invalid or no input detected in the ""Subnet for Address:"" fields. Input must be a non-negative integer.")
            clearform()
            Exit Sub
        End Try

        Try

            ' Ranks the user counts so firstTier ends up largest and secondTier next; in
            ' three-tier mode branch B is then slotted into that order, shifting the others down;
            ' in two-tier mode there is no third tier, whatever an earlier fill left.
            thirdTier = 0
            firstTier = branchATextBox.Text 'grab branchA and hq textbox values
            If firstTier < hqTextBox.Text Then 'hq should be the larger network
                secondTier = firstTier
                firstTier = hqTextBox.Text
            Else
                secondTier = hqTextBox.Text
            End If

            If threeTierRadio.Checked Then 'if using 3 tiers (hq, branchA, branchB)
                If firstTier >= branchBTextBox.Text And secondTier < branchBTextBox.Text Then 'use branchB for 2nd largest network
                    thirdTier = secondTier
                    secondTier = branchBTextBox.Text
                ElseIf firstTier < branchBTextBox.Text Then 'use branchB for 1st largest network
                    thirdTier = secondTier
                    secondTier = firstTier
                    firstTier = branchBTextBox.Text
                Else 'use branchB for 3rd largest network
                    thirdTier = branchBTextBox.Text
                End If
            End If

            If twoTierRadio.Checked Then 'move largest network to GroupBox 2 and 2nd largest network to groupbox 3
                ' Group box titles are worked out separately from the tier values, by parsing the
                ' same boxes again. On equal counts the name tested first in each comparison is
                ' listed first.
                If Integer.Parse(hqTextBox.Text) >= Integer.Parse(branchATextBox.Text) Then
                    GroupBox2.Text = "HQ"
                    GroupBox3.Text = "Branch A"
                Else
                    GroupBox2.Text = "Branch A"
                    GroupBox3.Text = "HQ"
                End If

            ElseIf threeTierRadio.Checked Then  'move largest network to GroupBox 2, 2nd largest to groupbox 3 and 3rd largest to groupbox 4
                If Integer.Parse(hqTextBox.Text) >= Integer.Parse(branchATextBox.Text) And Integer.Parse(hqTextBox.Text) >= Integer.Parse(branchBTextBox.Text) Then
                    GroupBox2.Text = "HQ"
                    If Integer.Parse(branchATextBox.Text) >= Integer.Parse(branchBTextBox.Text) Then 'branch A > branch B
                        GroupBox3.Text = "Branch A"
                        GroupBox4.Text = "Branch B"
                    Else 'branch A < branchB
                        GroupBox3.Text = "Branch B"
                        GroupBox4.Text = "Branch A"
                    End If
                ElseIf Integer.Parse(branchATextBox.Text) >= Integer.Parse(hqTextBox.Text) And Integer.Parse(branchATextBox.Text) >= Integer.Parse(branchBTextBox.Text) Then
                    GroupBox2.Text = "Branch A"
                    If Integer.Parse(hqTextBox.Text) >= Integer.Parse(branchBTextBox.Text) Then 'hq > branch B
                        GroupBox3.Text = "HQ"
                        GroupBox4.Text = "Branch B"
                    Else 'hq < branch B
                        GroupBox3.Text = "Branch B"
                        GroupBox4.Text = "HQ"
                    End If
                Else
                    GroupBox2.Text = "Branch B"
                    If Integer.Parse(branchATextBox.Text) >= Integer.Parse(hqTextBox.Text) Then 'branch A > hq
                        GroupBox3.Text = "Branch A"
                        GroupBox4.Text = "HQ"
                    Else 'branch A < hq
                        GroupBox3.Text = "HQ"
                        GroupBox4.Text = "Branch A"
                    End If
                End If
            End If

            'block subnetting when the largest network equals the source network
            firstTierCorrectCidr = getCorrectCidr(firstTier) 'get correct cidr for largest network
            ' The Double quotient is rounded to the nearest whole number when stored in the
            ' Integer. A result of 1 means the largest tier's block is as big as the source block.
            Dim firstTierDivideResult As Integer = userSubnet(4, userCidr) / userSubnet(4, firstTierCorrectCidr) 'get IPs of largest network

            ' Stops before any answer fields are unlocked or filled.
            If firstTierDivideResult = 1 Then
                MsgBox("The highest branch's subnet would equal the source subnet. There is no reason to subnet.")
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception in this Try ends here, including those from getCorrectCidr, userSubnet
            ' or Integer.Parse, so every such failure is reported as a users-field error.
            MsgBox("Invalid or no input detected in the ""Total users:"" fields. Input must be a non-negative.")
            Exit Sub
        End Try

        'Block if total num users are too big
        If userSubnet(1, userCidr) < firstTier Then 'the largest branch available
            MsgBox("One of the branch's total users exceeds the maximum number of users for what your trying to subnet for. The combined total for all branches should be under " & userSubnet(1, userCidr) & " users.")
            Exit Sub
        ElseIf userSubnet(1, userCidr) < firstTier + secondTier + thirdTier Then
            MsgBox("The combined total number of users for all branches exceed the maximum number of users for what your trying to subnet for. The combined total for all branches should be under " & userSubnet(1, userCidr) & " users.")
            Exit Sub
        End If

        If threeTierRadio.Checked = True Then 'if using 3 branches open the fields of the third network
            For Each TB In GroupBox4.Controls
                ' TB is untyped, so its members are late bound. And does not short-circuit, so Tag
                ' is read on every control in the group box; the TypeOf test still keeps other
                ' controls out of the assignments.
                If TB.tag <> "Period" And TypeOf (TB) Is TextBox Then
                    TB.readonly = False
                    TB.tabstop = True
                    TB.backcolor = SystemColors.Window
                End If
            Next
        End If

        If twoVlanRadio.Checked Then 'if using 2 vlans open the fields of the first network
            For Each TB In GroupBox2.Controls
                If TB.tag <> "Period" And TypeOf (TB) Is TextBox Then
                    TB.readonly = False
                    TB.tabstop = True
                    TB.backcolor = SystemColors.Window
                End If
            Next
        End If

        'Warn user about class A, class B cidr inputs
        If userCidr <> 8 And userCidr <> 16 And userCidr <> 24 Then
            MsgBox("Note: Subnetting from anything except /8, /16, /24 networks may not work correctly. (I'm looking into it.)")
        End If

        'start - Validate user input

        If userOctet1 < 10 Or userOctet1 > 223 Then 'octet1 invalid range
            MsgBox("Invalid input. Input must be within range 10-192 for the first octet.")
        ElseIf userOctet2 < 0 Or userOctet2 > 255 Then 'octet2 invalid range
            MsgBox("Invalid input. Input must be within range 0-255 for the second octet.")
        ElseIf userOctet3 < 0 Or userOctet3 > 255 Then 'octet3 invalid range
            MsgBox("Invalid input. Input must be within range 0-255 for the third octet.")
        ElseIf OctetTextbox4.Text < 0 Or OctetTextbox4.Text > 255 Then 'octet4 invalid range
            MsgBox("Invalid input. Input must be within range 0-255 for the fourth octet.")
        Else

            'end - Validate user input

            'disable readonly on all textboxes
            For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                If Not TB.Tag = "Period" And Not TB.Tag = "start" And TypeOf (TB) Is TextBox Then 'except periods
                    TB.ReadOnly = False
                    TB.TabStop = True
                    TB.BackColor = SystemColors.Window
                End If
            Next

            'disable readonly on specific textboxes
            If userCidr >= 8 And userCidr <= 15 Then 'first sig octet is readonly
                For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                    If TB.Tag = "octet1" Or TB.Tag = "subOctet1" Then
                        TB.ReadOnly = True
                        TB.TabStop = False
                        TB.Text = userOctet1
                        TB.BackColor = SystemColors.Control
                    ElseIf TB.Tag = "octet2" Or TB.Tag = "octet3" Or TB.Tag = "subOctet2" Or TB.Tag = "subOctet3" Then
                        TB.ReadOnly = False
                        TB.TabStop = True
                        TB.Text = ""
                        TB.BackColor = SystemColors.Window
                    End If
                Next

                'readonly on cidr fields
                For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                    If TB.Tag = "subOctet1" Then
                        TB.Text = 255
                        TB.ReadOnly = True
                        TB.TabStop = False
                        TB.BackColor = SystemColors.Control
                    End If
                Next

            ElseIf userCidr > 15 And userCidr < 24 Then
                For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                    If TB.Tag = "octet1" Or TB.Tag = "octet2" Then
                        TB.ReadOnly = True
                        TB.TabStop = False
                        TB.BackColor = SystemColors.Control
                        If TB.Tag = "octet1" Then
                            TB.Text = userOctet1
                        ElseIf TB.Tag = "octet2" Then
                            TB.Text = userOctet2
                        End If
                    End If
                    If TB.Tag = "octet3" Or TB.Tag = "subOctet3" Then
                        TB.ReadOnly = False
                        TB.TabStop = True
                        TB.Text = ""
                        TB.BackColor = SystemColors.Window
                    End If
                Next

                For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                    If TB.Tag = "subOctet1" Or TB.Tag = "subOctet2" Then
                        TB.Text = 255
                        TB.ReadOnly = True
                        TB.TabStop = False
                        TB.BackColor = SystemColors.Control
                    End If
                Next

            ElseIf userCidr > 23 And userCidr < 33 Then

                For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                    If TB.Tag = "octet1" Or TB.Tag = "octet2" Or TB.Tag = "octet3" Then
                        TB.ReadOnly = True
                        TB.TabStop = False
                        TB.BackColor = SystemColors.Control
                        If TB.Tag = "octet1" Then
                            TB.Text = userOctet1
                        ElseIf TB.Tag = "octet2" Then
                            TB.Text = userOctet2
                        ElseIf TB.Tag = "octet3" Then
                            TB.Text = userOctet3
                        End If
                    End If
                Next

                'let the tool designate the quad 4
                For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                    If TB.Tag = "subOctet1" Or TB.Tag = "subOctet2" Or TB.Tag = "subOctet3" Then
                        TB.Text = 255
                        TB.ReadOnly = True
                        TB.TabStop = False
                        TB.BackColor = SystemColors.Control
                    End If
                Next

                'disable cidr and user input textboxes
            Else
                ' A prefix outside 8-32 locks every answer box, leaving only the Period and start
                ' boxes as they were.
                For Each TB As TextBox In FindControlRecursive(textBoxList, Me, GetType(TextBox))
                    If Not TB.Tag = "Period" And Not TB.Tag = "start" And TypeOf (TB) Is TextBox Then
                        TB.ReadOnly = True
                        TB.TabStop = False
                        TB.BackColor = SystemColors.Control
                    End If
                Next

                MsgBox("Cidr must be within range of a valid net class. 8-15 for class A, 16-23 for B, and 24-32 for C.")
            End If
        End If

        'disable user inputs except for "First List"
        If twoTierRadio.Checked Then
            ' Runs after the unlock loops above so the third site's boxes end up empty and locked
            ' in two-tier mode.
            For Each TB In GroupBox4.Controls
                If TB.tag <> "Period" And TypeOf (TB) Is TextBox Then
                    TB.readonly = True
                    TB.text = ""
                    TB.tabstop = False
                    TB.backcolor = SystemColors.Control
                End If
            Next
        End If

        If noVlanRadio.Checked Then
            For Each TB In GroupBox2.Controls
                If TB.tag <> "Period" And Not TB.name.contains("U0") And TypeOf (TB) Is TextBox Then 'the text is cleared because the array is filled by user text asc order
                    TB.readonly = True
                    TB.text = ""
                    TB.tabstop = False
                    TB.backcolor = SystemColors.Control
                End If
            Next
        End If

        'get network address
        fillfirstTierNetwork()

        'get broadcast address
        fillFirstTierBroadcast()

        'get the subnet mask
        getSubnetMask(firstTierCorrectCidr, firstTierSubnetMask)

        'fill the masks for the user
        For Q = 0 To 2
            For C = 0 To 6
                ' 257 lies outside the 0-255 octet range, so it marks an unused slot. Boxes are
                ' matched by built names, e.g. Q = 1, C = 2 gives N12, F12, L12 and B12, while SF2
                ' is matched for every Q. Only direct children of the form are searched here.
                If firstTierNetwork(Q, C) = 257 Then 'if spot not occupied 
                    For Each TB In Me.Controls
                        If TB.name = "N" & Q & C Then 'network 
                            TB.readonly = True
                            TB.tabstop = False
                            TB.backcolor = SystemColors.Control
                        ElseIf TB.name = "F" & Q & C Then 'first of the IPs available
                            TB.readonly = True
                            TB.tabstop = False
                            TB.backcolor = SystemColors.Control
                        ElseIf TB.name = "L" & Q & C Then 'last of the IPs available
                            TB.readonly = True
                            TB.tabstop = False
                            TB.backcolor = SystemColors.Control
                        ElseIf TB.name = "B" & Q & C Then
                            TB.readonly = True
                            TB.tabstop = False
                            TB.backcolor = SystemColors.Control
                        ElseIf TB.name = "SF" & C Then
                            TB.readonly = True
                            TB.tabstop = False
                            TB.backcolor = SystemColors.Control
                        End If
                    Next
                End If
            Next
        Next

    End Sub

End Class
