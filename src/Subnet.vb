''' <summary>
''' Shared state for the calculations. Address arrays are indexed (octet, slot): octets 0 to 2 are
''' the second to fourth octets of the address, and the first octet is never stored. 257 in every
''' octet marks an empty slot, since no real octet can hold it.
''' </summary>
Public Module Subnet
    'variables for the check cidr notation button results
    Public firstTier, secondTier, thirdTier As UInteger
    Public firstTierCorrectCidr, secondTierCorrectCidr, thirdTierCorrectCidr As UInteger
    'variables for the check subnet button textboxes
    Public userCidr, userOctet1, userOctet2, userOctet3, userOctet4 As UInteger

    ''' <summary>
    ''' Row 0 is the prefix length, row 1 usable hosts, row 2 block size in the boundary octet, row
    ''' 3 mask octet and row 4 total addresses. Columns are the prefix length, used from 8 to 32.
    ''' </summary>
    Public userSubnet(4, 32) As Integer  'stores subnet informaiton that will be pulled from based on a user determined notation value
    Public firstTierNetwork(2, 6) As Integer
    Public firstTierBroadcast(2, 6) As Integer
    Public firstTierFirstHost(2, 6) As Integer
    Public firstTierLastHost(2, 6) As Integer
    Public firstTierSubnetMask(2) As Integer
    Public secondTierNetwork(2, 2) As Integer
    Public secondTierBroadcast(2, 2) As Integer
    Public secondTierFirstHost(2, 2) As Integer
    Public secondTierLastHost(2, 2) As Integer
    Public secondTierSubnetMask(2) As Integer
    Public thirdTierNetwork(2, 2) As Integer
    Public thirdTierBroadcast(2, 2) As Integer
    Public thirdTierFirstHost(2, 2) As Integer
    Public thirdTierLastHost(2, 2) As Integer
    Public thirdTierSubnetMask(2) As Integer
    Public wanArray(15, 1) As Integer


    Public Sub clearform()
        ' create a list of controls to search for
        Dim textBoxList As List(Of Control) = New List(Of Control)
        ' search the list of controls at the desired depth
        For Each x As TextBox In FindControlRecursive(textBoxList, form1, GetType(TextBox))
            If Not x.Tag = "Period" And Not x.Tag = "start" And TypeOf x Is TextBox Then
                x.ReadOnly = True
                x.Text = ""
                x.TabStop = False
                x.BackColor = SystemColors.Control
                x.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular)
            End If
        Next
    End Sub 'clears the form by emptying and locking the answer textboxes

    Sub fillUserSubnetArray()

        'array containing the subnet amounts
        For i = 8 To 32
            userSubnet(0, i) = i

        Next
        'hosts available per subnet
        userSubnet(1, 0) = 0

        For i = 8 To 24
            ' Row 0 is looked up at 32 - i, which holds a value only while 32 - i is 8 or more, so
            ' /8 to /24 go through it and /25 to /32 compute the exponent directly; /24 gives 2^8
            ' - 2 = 254 usable hosts.
            userSubnet(1, i) = (Math.Pow(2, userSubnet(0, (32 - i))) - 2)
        Next
        For i = 25 To 32
            userSubnet(1, i) = (Math.Pow(2, (32 - i)) - 2)
        Next

        'the actual subnet ids
        Dim counter As Integer
        ' Row 2 is the block size in the octet where the mask ends; the counter restarts at each
        ' octet boundary, so /9, /17 and /25 give 128 and /16, /24 and /32 give 1.
        counter = 25
        For j = 9 To 32
            userSubnet(2, j) = (Math.Pow(2, (32 - counter)))
            counter += 1
            If j = 16 Then
                counter = 25
            ElseIf j = 24 Then
                counter = 25
            End If
        Next



        'increment the subnet mask values
        For i = 9 To 32
            ' Mask octet for the boundary octet: /26 gives 256 - 64 = 192.
            userSubnet(3, i) = 256 - userSubnet(2, i)
        Next
        'Hosts Including Network Address and Broadcast Addresses
        For x = 8 To 24
            ' Row 4 counts every address, including network and broadcast, so /24 gives 256 and
            ' /30 gives 4.
            userSubnet(4, x) = Math.Pow(2, userSubnet(0, (32 - x)))
        Next

        For h = 25 To 32
            userSubnet(4, h) = Math.Pow(2, (32 - h))
        Next
    End Sub

    Sub fillfirstTierNetwork()
        'first tier network calculations
        'initialize network array
        For c As Integer = 0 To 2
            For d As Integer = 0 To 6
                firstTierNetwork(c, d) = 0
            Next
        Next
        Dim subnetCount As Integer
        'number of first tier subnets that fit in the user's network
        subnetCount = System.Math.Round(userSubnet(4, userCidr) / userSubnet(4, firstTierCorrectCidr), 0)
        If subnetCount > 6 Then subnetCount = 5

        'get the firstTierCorrect Subnet Mask
        If (firstTierCorrectCidr <= 16) Then
            firstTierNetwork(0, 6) = (userSubnet(3, firstTierCorrectCidr))
        ElseIf (firstTierCorrectCidr >= 17) And (firstTierCorrectCidr <= 24) Then
            firstTierNetwork(1, 6) = (256 - userSubnet(2, firstTierCorrectCidr))
            If userCidr < 15 Then
                firstTierNetwork(0, 6) = 255
            End If
        ElseIf firstTierCorrectCidr >= 25 Then
            firstTierNetwork(2, 6) = (256 - userSubnet(2, firstTierCorrectCidr))
            If userCidr < 15 Then
                firstTierNetwork(0, 6) = 255
                firstTierNetwork(1, 6) = 255
            ElseIf userCidr < 23 Then
                firstTierNetwork(1, 6) = 255
            End If
        End If

        If firstTierCorrectCidr <= 16 Then
            For i = 1 To subnetCount
                ' A product of 256 has rolled past the octet and is not stored, which leaves that
                ' octet at 0.
                If userSubnet(2, firstTierCorrectCidr) * i <> 256 Or userSubnet(2, firstTierCorrectCidr) * i = 0 Then firstTierNetwork(0, i) = userSubnet(2, firstTierCorrectCidr) * i
            Next
        ElseIf firstTierCorrectCidr >= 17 And firstTierCorrectCidr <= 24 Then
            Dim multiplier As Integer
            Dim octetCounter As Integer
            multiplier = 1
            octetCounter = 0
            For i = 1 To subnetCount
                If userCidr < 16 Then
                    firstTierNetwork(1, i) = userSubnet(2, firstTierCorrectCidr) * multiplier
                    firstTierNetwork(0, i) = octetCounter
                    multiplier += 1
                    ' Carry into the octet above: with first tier /17 (block 128) and user /14,
                    ' slots become 0.128, 1.0 and 1.128.
                    If userCidr < 16 Then
                        If firstTierNetwork(1, i) = 256 Then
                            firstTierNetwork(1, i) = 0
                            octetCounter += 1
                            firstTierNetwork(0, i) = octetCounter
                            multiplier = 1
                        End If
                    End If
                ElseIf userCidr > 15 And userCidr < 24 Then
                    If userSubnet(2, firstTierCorrectCidr) * i <> 256 Or userSubnet(2, firstTierCorrectCidr) * i = 0 Then firstTierNetwork(1, i) = userSubnet(2, firstTierCorrectCidr) * i
                End If
            Next
        ElseIf firstTierCorrectCidr >= 25 Then
            Dim multiplier As Integer
            Dim octetCounter As Integer
            multiplier = 1
            octetCounter = 0
            For i = 1 To subnetCount
                If userCidr < 24 Then
                    firstTierNetwork(2, i) = userSubnet(2, firstTierCorrectCidr) * multiplier
                    firstTierNetwork(1, i) = octetCounter
                    multiplier += 1
                    If userCidr < 24 Then
                        If firstTierNetwork(2, i) = 256 Then
                            firstTierNetwork(2, i) = 0
                            octetCounter += 1
                            firstTierNetwork(1, i) = octetCounter
                            multiplier = 1
                        End If
                    End If
                ElseIf userCidr > 23 Then
                    If userSubnet(2, firstTierCorrectCidr) * i <> 256 Or userSubnet(2, firstTierCorrectCidr) * i = 0 Then firstTierNetwork(2, i) = userSubnet(2, firstTierCorrectCidr) * i
                End If
            Next
        End If
        ' Slots still zero in all three octets after the fill get the 257 marker; slot 0 keeps its
        ' zeros as the first subnet.
        For y As Integer = 1 To 6
            If firstTierNetwork(0, y) = 0 And firstTierNetwork(1, y) = 0 And firstTierNetwork(2, y) = 0 Then
                firstTierNetwork(0, y) = 257
                firstTierNetwork(1, y) = 257
                firstTierNetwork(2, y) = 257
            End If
        Next

        ' The host and broadcast steps copy from this array, so it must be filled before them.
        ' fillFirstTierBroadcast also reads it and calls fillFirstTierLastHost itself.
        fillFirstTierFirstHost()
    End Sub

    Sub fillFirstTierBroadcast()
        'initialize broadcast array
        For c As Integer = 0 To 2
            For d As Integer = 0 To 6
                firstTierBroadcast(c, d) = 0
            Next
        Next

        For c As Integer = 0 To 2
            For d As Integer = 0 To 6
                firstTierBroadcast(c, d) = firstTierNetwork(c, d)
            Next
        Next

        'the last octet will have different broadcast octets but everything before it will gain a 255th hosts
        For a As Integer = 2 To 0 Step -1
            If firstTierNetwork(a, 1) = 0 Then
                firstTierBroadcast(a, 0) = 255
            Else
                firstTierBroadcast(a, 0) = firstTierNetwork(a, 1) - 1
                Exit For
            End If

        Next

        ' Per octet, a 0 in slot 0's broadcast means the octet keeps the network's value (an
        ' octet above the block's, or the block's own where a block is 1), and 255 means it is
        ' always full. A value that makes 256 when one block is added is the last block. Otherwise
        ' the broadcast is the network plus one block, less one.
        For y As Integer = 1 To 5
            For x As Integer = 0 To 2
                If Not firstTierBroadcast(x, y) = 257 Then
                    If firstTierBroadcast(x, 0) = 0 Then
                        firstTierBroadcast(x, y) = firstTierNetwork(x, y)
                    ElseIf firstTierBroadcast(x, 0) = 255 Then
                        firstTierBroadcast(x, y) = 255
                    ElseIf firstTierBroadcast(x, y) + userSubnet(2, firstTierCorrectCidr) = 256 Then
                        firstTierBroadcast(x, y) = 255
                    Else
                        firstTierBroadcast(x, y) = firstTierNetwork(x, y) + userSubnet(2, firstTierCorrectCidr) - 1
                    End If
                End If
            Next
        Next

        For q As Integer = 2 To 0 Step -1
            If firstTierNetwork(q, 6) = 0 Then
                firstTierBroadcast(q, 6) = 255
            ElseIf firstTierBroadcast(q, 6) + userSubnet(2, firstTierCorrectCidr) = 256 Then
                firstTierBroadcast(q, 6) = 255
                Exit For
            End If
        Next


        fillFirstTierLastHost()
    End Sub

    Sub fillFirstTierFirstHost()
        For c As Integer = 0 To 2
            For d As Integer = 0 To 6
                firstTierFirstHost(c, d) = 0
            Next
        Next

        For c As Integer = 0 To 2
            For d As Integer = 0 To 6
                firstTierFirstHost(c, d) = firstTierNetwork(c, d)
            Next
        Next

        For a As Integer = 0 To 6
            ' Only the fourth octet gets +1. A network's fourth octet is a multiple of the block
            ' size, so adding one does not carry while blocks hold at least two addresses. 257
            ' markers are left as they are.
            If Not firstTierNetwork(2, a) = 257 Then firstTierFirstHost(2, a) = (firstTierNetwork(2, a) + 1)
        Next

        ' Slot 6 is set to 257 when it repeats one of slots 0 to 5, so the same address is not
        ' listed twice.
        For e As Integer = 0 To 5
            If firstTierNetwork(0, e) = firstTierNetwork(0, 6) And firstTierNetwork(1, e) = firstTierNetwork(1, 6) And firstTierNetwork(2, e) = firstTierNetwork(2, 6) Then
                firstTierNetwork(0, 6) = 257
                firstTierNetwork(1, 6) = 257
                firstTierNetwork(2, 6) = 257
            End If
        Next
        For f As Integer = 0 To 5
            If firstTierFirstHost(0, f) = firstTierFirstHost(0, 6) And firstTierFirstHost(1, f) = firstTierFirstHost(1, 6) And firstTierFirstHost(2, f) = firstTierFirstHost(2, 6) Then
                firstTierFirstHost(0, 6) = 257
                firstTierFirstHost(1, 6) = 257
                firstTierFirstHost(2, 6) = 257
            End If

        Next
    End Sub

    Sub fillFirstTierLastHost()
        For c As Integer = 0 To 2
            For d As Integer = 0 To 6
                firstTierLastHost(c, d) = 0
            Next
        Next

        For c As Integer = 0 To 2
            For d As Integer = 0 To 6
                firstTierLastHost(c, d) = firstTierBroadcast(c, d)
            Next
        Next

        For a As Integer = 0 To 6
            ' The last host is the broadcast minus one in the fourth octet only; 257 markers are
            ' kept.
            If Not firstTierBroadcast(2, a) = 257 Then firstTierLastHost(2, a) = (firstTierBroadcast(2, a) - 1)
        Next

        For e As Integer = 0 To 5
            If firstTierBroadcast(0, e) = firstTierBroadcast(0, 6) And firstTierBroadcast(1, e) = firstTierBroadcast(1, 6) And firstTierBroadcast(2, e) = firstTierBroadcast(2, 6) Then
                firstTierBroadcast(0, 6) = 257
                firstTierBroadcast(1, 6) = 257
                firstTierBroadcast(2, 6) = 257
            End If
        Next
        For f As Integer = 0 To 5
            If firstTierLastHost(0, f) = firstTierLastHost(0, 6) And firstTierLastHost(1, f) = firstTierLastHost(1, 6) And firstTierLastHost(2, f) = firstTierLastHost(2, 6) Then
                firstTierLastHost(0, 6) = 257
                firstTierLastHost(1, 6) = 257
                firstTierLastHost(2, 6) = 257
            End If
        Next
    End Sub


    Sub calculateSecondTier(subnetAnswers)
        For c As Integer = 0 To 2
            ' subnetAnswers(1) to (3) are the network octets of the tier's first subnet, and (4)
            ' to (6) are its first-host octets.
            secondTierNetwork(c, 0) = subnetAnswers(c + 1)
            secondTierFirstHost(c, 0) = subnetAnswers(c + 4)
        Next
        ' Turns the second-tier host count into the longest prefix that still holds it.
        secondTierCorrectCidr = getCorrectCidr(secondTier)
        getSubnetMask(secondTierCorrectCidr, secondTierSubnetMask)

        For c As Integer = 0 To 2
            For d As Integer = 1 To 2
                secondTierNetwork(c, d) = secondTierNetwork(c, 0)
            Next
        Next
        'checks whether the second tier notation is a bigger subnet id than the fist tier notation, or the same
        If (secondTierCorrectCidr - firstTierCorrectCidr) <= 1 Then
            For e As Integer = 0 To 2
                secondTierNetwork(e, 2) = 257
                secondTierFirstHost(e, 2) = 257
                secondTierLastHost(e, 2) = 257
                secondTierBroadcast(e, 2) = 257
            Next
        End If

        'second tier network array calculations
        For f As Integer = 1 To 2
            ' The marker is written to all three octets, so checking octet 0 is enough.
            If secondTierNetwork(0, f) = 257 Then
                Exit For
            ElseIf secondTierCorrectCidr <= 16 Then
                secondTierNetwork(0, f) = secondTierNetwork(0, (f - 1)) + userSubnet(2, secondTierCorrectCidr)
            ElseIf secondTierCorrectCidr >= 17 And secondTierCorrectCidr <= 24 Then
                secondTierNetwork(1, f) = secondTierNetwork(1, (f - 1)) + userSubnet(2, secondTierCorrectCidr)
                If secondTierNetwork(1, f) = 256 Then secondTierNetwork(1, f) = 0 : secondTierNetwork(0, f) += 1
            ElseIf secondTierCorrectCidr >= 25 Then
                secondTierNetwork(2, f) = secondTierNetwork(2, (f - 1)) + userSubnet(2, secondTierCorrectCidr)
                If secondTierNetwork(2, f) = 256 Then secondTierNetwork(2, f) = 0 : secondTierNetwork(1, f) += 1
            End If
        Next

        'second tier first host array calculations
        For g As Integer = 0 To 2
            For h As Integer = 0 To 2
                secondTierFirstHost(g, h) = 0
            Next
        Next

        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                secondTierFirstHost(i, j) = secondTierNetwork(i, j)
            Next
        Next

        For k As Integer = 0 To 2
            If Not secondTierNetwork(2, k) = 257 Then secondTierFirstHost(2, k) = (secondTierNetwork(2, k) + 1)
        Next

        'second tier broadcast array calculations

        For l As Integer = 0 To 2
            For m As Integer = 0 To 2
                secondTierBroadcast(l, m) = 0
            Next
        Next

        For n As Integer = 0 To 2
            For o As Integer = 0 To 2
                secondTierBroadcast(n, o) = secondTierNetwork(n, o)
            Next
        Next

        'the last octet will have different broadcast octets but everything before it will gain a 255th hosts
        For p As Integer = 2 To 0 Step -1
            If secondTierNetwork(p, 1) = 0 Then
                secondTierBroadcast(p, 0) = 255
            Else
                secondTierBroadcast(p, 0) = secondTierNetwork(p, 1) - 1
                Exit For
            End If

        Next

        For q As Integer = 1 To 2
            For r As Integer = 0 To 2
                If Not secondTierBroadcast(r, q) = 257 Then
                    If secondTierBroadcast(r, 0) = 0 Then
                        secondTierBroadcast(r, q) = secondTierNetwork(r, q)
                    ElseIf secondTierBroadcast(r, 0) = 255 Then
                        secondTierBroadcast(r, q) = 255
                    ElseIf secondTierNetwork(r, 1) = secondTierNetwork(r, 0) Then
                        secondTierBroadcast(r, q) = secondTierNetwork(r, q)
                    ElseIf secondTierBroadcast(r, q) + userSubnet(2, secondTierCorrectCidr) = 256 Then
                        secondTierBroadcast(r, q) = 255
                    ElseIf secondTierCorrectCidr <= 16 Then
                        secondTierBroadcast(0, q) = (secondTierNetwork(r, q) + userSubnet(2, secondTierCorrectCidr) - 1)
                    ElseIf secondTierCorrectCidr >= 17 And secondTierCorrectCidr <= 24 Then
                        secondTierBroadcast(1, q) = (secondTierNetwork(r, q) + userSubnet(2, secondTierCorrectCidr) - 1)
                    ElseIf secondTierCorrectCidr >= 25 Then
                        secondTierBroadcast(2, q) = (secondTierNetwork(r, q) + userSubnet(2, secondTierCorrectCidr) - 1)
                    End If
                End If
            Next
        Next

        For s As Integer = 2 To 0 Step -1
            If secondTierBroadcast(s, 2) = 0 Then
                secondTierBroadcast(s, 2) = 255
            ElseIf secondTierBroadcast(s, 2) + userSubnet(2, secondTierCorrectCidr) = 256 Then
                secondTierBroadcast(s, 2) = 255
                Exit For
            Else
                Exit For
            End If
        Next

        'second tier last host array calculations
        For t As Integer = 0 To 2
            For u As Integer = 0 To 2
                secondTierLastHost(t, u) = 0
            Next
        Next

        For v As Integer = 0 To 2
            For w As Integer = 0 To 2
                secondTierLastHost(v, w) = secondTierBroadcast(v, w)
            Next
        Next

        For x As Integer = 0 To 2
            If Not secondTierBroadcast(2, x) = 257 Then secondTierLastHost(2, x) = (secondTierBroadcast(2, x) - 1)
        Next

        ' A tier as large as the first fills the row's block alone, so its second subnet is not
        ' listed either; slot 1 was needed above for the first subnet's broadcast.
        If secondTierCorrectCidr = firstTierCorrectCidr Then
            For e As Integer = 0 To 2
                secondTierNetwork(e, 1) = 257
                secondTierFirstHost(e, 1) = 257
                secondTierLastHost(e, 1) = 257
                secondTierBroadcast(e, 1) = 257
            Next
        End If


    End Sub

    Sub calculatethirdTier(subnetAnswers)
        For c As Integer = 0 To 2
            thirdTierNetwork(c, 0) = subnetAnswers(c + 1)
            thirdTierFirstHost(c, 0) = subnetAnswers(c + 4)
        Next
        thirdTierCorrectCidr = getCorrectCidr(thirdTier)
        getSubnetMask(thirdTierCorrectCidr, thirdTierSubnetMask)

        For c As Integer = 0 To 2
            For d As Integer = 1 To 2
                thirdTierNetwork(c, d) = thirdTierNetwork(c, 0)
            Next
        Next
        'checks whether the third tier notation is a bigger subnet id than the fist tier notation, or the same
        If (thirdTierCorrectCidr - firstTierCorrectCidr) <= 1 Then
            For e As Integer = 0 To 2
                thirdTierNetwork(e, 2) = 257
                thirdTierFirstHost(e, 2) = 257
                thirdTierLastHost(e, 2) = 257
                thirdTierBroadcast(e, 2) = 257
            Next
        End If

        'third tier network array calculations
        For f As Integer = 1 To 2
            If thirdTierNetwork(0, f) = 257 Then
                Exit For
            ElseIf thirdTierCorrectCidr < 17 Then
                thirdTierNetwork(0, f) = thirdTierNetwork(0, (f - 1)) + userSubnet(2, thirdTierCorrectCidr)
            ElseIf thirdTierCorrectCidr > 15 And thirdTierCorrectCidr < 25 Then
                thirdTierNetwork(1, f) = thirdTierNetwork(1, (f - 1)) + userSubnet(2, thirdTierCorrectCidr)
                If thirdTierNetwork(1, f) = 256 Then thirdTierNetwork(1, f) = 0 : thirdTierNetwork(0, f) += 1
            ElseIf thirdTierCorrectCidr > 24 Then
                thirdTierNetwork(2, f) = thirdTierNetwork(2, (f - 1)) + userSubnet(2, thirdTierCorrectCidr)
                If thirdTierNetwork(2, f) = 256 Then thirdTierNetwork(2, f) = 0 : thirdTierNetwork(1, f) += 1
            End If
        Next

        'third tier first host array calculations
        For g As Integer = 0 To 2
            For h As Integer = 0 To 2
                thirdTierFirstHost(g, h) = 0
            Next
        Next

        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                thirdTierFirstHost(i, j) = thirdTierNetwork(i, j)
            Next
        Next

        For k As Integer = 0 To 2
            If Not thirdTierNetwork(2, k) = 257 Then thirdTierFirstHost(2, k) = (thirdTierNetwork(2, k) + 1)
        Next

        'third tier broadcast array calculations

        For l As Integer = 0 To 2
            For m As Integer = 0 To 2
                thirdTierBroadcast(l, m) = 0
            Next
        Next

        For n As Integer = 0 To 2
            For o As Integer = 0 To 2
                thirdTierBroadcast(n, o) = thirdTierNetwork(n, o)
            Next
        Next

        'the last octet will have different broadcast octets but everything before it will gain a 255th hosts
        For p As Integer = 2 To 0 Step -1
            If thirdTierNetwork(p, 1) = 0 Then
                thirdTierBroadcast(p, 0) = 255
            Else
                thirdTierBroadcast(p, 0) = thirdTierNetwork(p, 1) - 1
                Exit For
            End If

        Next

        For q As Integer = 1 To 2
            For r As Integer = 0 To 2
                If Not thirdTierBroadcast(r, q) = 257 Then
                    If thirdTierBroadcast(r, 0) = 0 Then
                        thirdTierBroadcast(r, q) = thirdTierNetwork(r, q)
                    ElseIf thirdTierBroadcast(r, 0) = 255 Then
                        thirdTierBroadcast(r, q) = 255
                    ElseIf thirdTierNetwork(r, 1) = thirdTierNetwork(r, 0) Then
                        thirdTierBroadcast(r, q) = thirdTierNetwork(r, q)
                    ElseIf thirdTierBroadcast(r, q) + userSubnet(2, thirdTierCorrectCidr) = 256 Then
                        thirdTierBroadcast(r, q) = 255
                    ElseIf thirdTierCorrectCidr <= 16 Then
                        thirdTierBroadcast(0, q) = (thirdTierNetwork(r, q) + userSubnet(2, thirdTierCorrectCidr) - 1)
                    ElseIf thirdTierCorrectCidr >= 17 And thirdTierCorrectCidr <= 24 Then
                        thirdTierBroadcast(1, q) = (thirdTierNetwork(r, q) + userSubnet(2, thirdTierCorrectCidr) - 1)
                    ElseIf thirdTierCorrectCidr >= 25 Then
                        thirdTierBroadcast(2, q) = (thirdTierNetwork(r, q) + userSubnet(2, thirdTierCorrectCidr) - 1)
                    End If
                End If
            Next
        Next

        For s As Integer = 2 To 0 Step -1
            If thirdTierBroadcast(s, 2) = 0 Then
                thirdTierBroadcast(s, 2) = 255
            ElseIf thirdTierBroadcast(s, 2) + userSubnet(2, thirdTierCorrectCidr) = 256 Then
                thirdTierBroadcast(s, 2) = 255
                Exit For
            Else
                Exit For
            End If
        Next

        'third tier last host array calculations
        For t As Integer = 0 To 2
            For u As Integer = 0 To 2
                thirdTierLastHost(t, u) = 0
            Next
        Next

        For v As Integer = 0 To 2
            For w As Integer = 0 To 2
                thirdTierLastHost(v, w) = thirdTierBroadcast(v, w)
            Next
        Next

        For x As Integer = 0 To 2
            If Not thirdTierBroadcast(2, x) = 257 Then thirdTierLastHost(2, x) = (thirdTierBroadcast(2, x) - 1)
        Next

        ' A tier as large as the first fills the row's block alone, so its second subnet is not
        ' listed either; slot 1 was needed above for the first subnet's broadcast.
        If thirdTierCorrectCidr = firstTierCorrectCidr Then
            For e As Integer = 0 To 2
                thirdTierNetwork(e, 1) = 257
                thirdTierFirstHost(e, 1) = 257
                thirdTierLastHost(e, 1) = 257
                thirdTierBroadcast(e, 1) = 257
            Next
        End If


    End Sub

    Sub fillWANArray(subnetAnswers)
        'adds 30 to the first cell, and 30 to the second cell of the first point to point subnet.
        wanArray(0, 0) = 30
        wanArray(0, 1) = 30
        'pulls valid user subnet entries and places a correct byte in the first byte
        For x = 1 To 3
            wanArray(x, 0) = subnetAnswers(x)
            wanArray(x + 3, 0) = subnetAnswers(x)
            wanArray(x + 6, 0) = subnetAnswers(x)
            wanArray(x + 9, 0) = subnetAnswers(x)
            'repeats first step for the second byte
            wanArray(x, 1) = subnetAnswers(x)
            wanArray(x + 3, 1) = subnetAnswers(x)
            wanArray(x + 6, 1) = subnetAnswers(x)
            wanArray(x + 9, 1) = subnetAnswers(x)
        Next
        ' Each group's fourth octet is one above the previous group's, and column 1 continues at
        ' four above column 0's network. A start of 128 gives 128 to 131 in column 0 and 132 to
        ' 135 in column 1. Only the fourth octet moves, with no carry, so the starting octet must
        ' be at most 248 to stay within 255.
        For y As Integer = 6 To 12 Step 3
            wanArray(y, 0) = wanArray(y - 3, 0) + 1
        Next
        wanArray(3, 1) = wanArray(12, 0) + 1
        For z As Integer = 6 To 12 Step 3
            wanArray(z, 1) = wanArray(z - 3, 1) + 1
        Next
        'inputs the subnet mask octets
        wanArray(13, 0) = 255
        wanArray(14, 0) = 255
        wanArray(15, 0) = 252
        wanArray(13, 1) = 255
        wanArray(14, 1) = 255
        wanArray(15, 1) = 252

    End Sub

    ''' <summary>
    ''' Scans for the first prefix whose usable hosts fall below tier and returns the prefix before
    ''' it. For 50 hosts, /27 holds only 30, so /26 (62) is returned. If even /8 is too small, row 0
    ''' at 7 gives 0.
    ''' </summary>
    Function getCorrectCidr(tier) As Integer
        'determines the correct cidr notation since some notations have incorrect netmasks and subnet amounts
        For a As Integer = 8 To 32
            If userSubnet(1, a) < tier Then
                tier = userSubnet(0, (a - 1))
                Exit For
            End If
        Next
        Return tier
    End Function


    ''' <summary>
    ''' Masks cover the second to fourth octets only. The array passed in is replaced by a new
    ''' three-element one, so /26 gives {255, 255, 192}.
    ''' </summary>
    Sub getSubnetMask(correctCidr As Integer, ByRef subnetArray() As Integer)
        'determines netmask from cidr notation
        If correctCidr <= 16 Then
            subnetArray = {userSubnet(3, correctCidr), 0, 0}
        ElseIf correctCidr > 16 And correctCidr <= 24 Then
            subnetArray = {255, userSubnet(3, correctCidr), 0}
        ElseIf correctCidr > 24 Then
            subnetArray = {255, 255, userSubnet(3, correctCidr)}
        End If
    End Sub

    ''' <summary>
    ''' Results are appended to the list passed in, and that same list is returned.
    ''' </summary>
    Public Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As System.Type) As List(Of Control)
        ' Recursively function to traverse the control tree of a form and build 
        ' a list of controls based on the type of control. The tree will be traversed
        ' in Depth-first order.

        If parent Is Nothing Then
            ' Exit recursion based on null parent.
            Return list ' Exit
        End If

        ' Is compares exact types, so subclasses of ctrlType are not added.
        If parent.[GetType]() Is ctrlType Then
            ' check if the type of the parent is equal to the type you are searching for.
            list.Add(parent) ' add parent to list of controls
        End If

        ' parent is not an instance of a control you are looking for,
        ' so search parent's children assuming they are containers for other controls.
        For Each child As Control In parent.Controls
            ' recursive call to process the children of parent and this will continue to any depth.
            FindControlRecursive(list, child, ctrlType)
        Next
        Return list

    End Function
End Module
