' When one of the boxes SF0 to SF6 is set to HQ, Branch B, Branch A or WAN, the handler gathers
' that row's values into a 16-entry array. The values come from the N, F, L and B boxes on the
' form, plus firstTierCorrectCidr and firstTierSubnetMask, and each box read is struck out. The
' array is then copied into the U-numbered boxes of the first of GroupBox2, GroupBox3 and
' GroupBox4 whose Text carries the same label, or into GroupBox5 for WAN. For GroupBox3 or
' GroupBox4 the array next goes to calculateSecondTier or calculatethirdTier, after which
' secondTierNetwork or thirdTierNetwork is scanned to lock boxes. For WAN it goes to fillWANArray.
' Any exception along the way shows a message and clears the sender's text.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when the new text is exactly one of the four labels; any other text, including the
    ''' empty string written by the Catch block, passes every branch and does nothing.
    ''' </summary>
    Private Sub subFor_TextChanged(sender As Object, e As EventArgs) Handles SF5.TextChanged, SF4.TextChanged, SF3.TextChanged, SF2.TextChanged, SF1.TextChanged, SF0.TextChanged, SF6.TextChanged

        ' One Try covers the whole body, so a failure anywhere, such as CUInt on text that is not
        ' a non-negative whole number, ends in the message below. Work done before the failure,
        ' such as struck-out fonts or filled boxes, is not undone.
        Try

            ' The four label branches build the array the same way and differ only in the label
            ' they compare against group box titles; WAN alone targets a fixed group box and calls
            ' fillWANArray.
            If sender.text = "HQ" Then

                ' The third character of the sender's name is converted implicitly to Integer as
                ' the row digit: SF4 gives 4, so the boxes read below are N04, N14, N24, F04 and
                ' so on. A name shorter than three characters or a non-digit there throws and
                ' lands in the Catch.
                Dim Cnt As Integer = sender.name.substring(2, 1)
                ' Entry layout for indices 0 to 15: 0 is the CIDR value, 1 to 3 the N boxes, 4 to
                ' 6 the F boxes, 7 to 9 the L boxes, 10 to 12 the B boxes and 13 to 15 the first
                ' three firstTierSubnetMask entries. Any entry whose box is blank or absent stays
                ' 0.
                Dim subnetAnswers(15) As UInteger
                ' The CIDR value is copied as is, with no range check.
                subnetAnswers(0) = firstTierCorrectCidr
                ' Only direct children of the form are enumerated, so the N, F, L and B boxes for
                ' a row must sit on the form itself rather than inside a group box or panel.
                For Each ctl As Object In Me.Controls
                    For N As Integer = 0 To 2
                        ' Names are built as letter, column, row: with Cnt 4 and N 1 this looks
                        ' for N14 and stores it at index 2. Blank text compares equal to Nothing
                        ' here, so an empty box is skipped and its entry keeps 0.
                        If ctl.name = "N" & N & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(N + 1) = CUInt(ctl.text)
                            ' The strikeout marks the box as already used; this handler never
                            ' restores the regular font, and a later selection of the same row
                            ' reads the same boxes again regardless of the strikeout.
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For F As Integer = 0 To 2
                        If ctl.name = "F" & F & Cnt And ctl.text <> Nothing Then
                            ' F column offset 4: with F 2 the box F24 for row 4 lands at index 6.
                            subnetAnswers(F + 4) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For L As Integer = 0 To 2
                        If ctl.name = "L" & L & Cnt And ctl.text <> Nothing Then
                            ' L column offset 7: L04 lands at index 7 and L24 at index 9.
                            subnetAnswers(L + 7) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For B As Integer = 0 To 2
                        If ctl.name = "B" & B & Cnt And ctl.text <> Nothing Then
                            ' B column offset 10 fills indices 10 to 12, the last entries taken
                            ' from boxes on the form.
                            subnetAnswers(B + 10) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    ' These three entries do not depend on ctl, so each pass of the control loop
                    ' writes the same mask values again; the outcome equals one copy made after
                    ' the loop.
                    For Cnt1 As Integer = 0 To 2
                        subnetAnswers(Cnt1 + 13) = firstTierSubnetMask(Cnt1)
                    Next
                Next
                ' Only one group box is filled: GroupBox2 is checked first, then GroupBox3, then
                ' GroupBox4, and the first whose Text equals HQ wins even if a later one carries
                ' the same label. If none matches, the array is built and the boxes struck out,
                ' but nothing is shown or calculated.
                If GroupBox2.Text = "HQ" Then

                    For Each tB As Object In GroupBox2.Controls
                        For Cnt2 As Integer = 0 To 15
                            ' InStr looks for the tag anywhere in the name, with the index padded
                            ' to two digits: index 7 seeks U007 and index 15 seeks U015, so each
                            ' box receives the entry named by its last two digits.
                            If InStr(tB.name, "U0" & Cnt2.ToString("00")) <> 0 Then
                                ' Assigning a UInteger to Text writes its decimal form, so 24
                                ' appears as "24".
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                ElseIf GroupBox3.Text = "HQ" Then

                    For Each tB As Object In GroupBox3.Controls
                        For Cnt2 As Integer = 0 To 15
                            ' GroupBox3 boxes use the U1 prefix, so index 3 goes to a box whose
                            ' name contains U103.
                            If InStr(tB.name, "U1" & Cnt2.ToString("00")) <> 0 Then
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                    ' The array is shown in GroupBox3 before this call, and secondTierNetwork is
                    ' examined only after the call returns.
                    calculateSecondTier(subnetAnswers)

                    ' Cnt is reused here as the outer counter; the row digit taken from the
                    ' sender's name is not needed after the array was built.
                    For Cnt = 0 To 2
                        For N As Integer = 0 To 2
                            ' An entry equal to 257 is the only trigger for locking; any other
                            ' value leaves that position's boxes untouched, and nothing here
                            ' unlocks boxes locked by an earlier selection.
                            If secondTierNetwork(Cnt, N) = 257 Then

                                ' Every marked entry rescans all of GroupBox3's controls, so up to
                                ' nine scans can run in one event.
                                For Each tB As Object In GroupBox3.Controls

                                    ' For Cnt 0 and N 2 the exact names locked are STN02, STF02,
                                    ' STL02, STB02 and STS02, plus STSF2 and STB2.
                                    If tB.name = "STN" & Cnt & N Then
                                        ' Locking sets the box read-only, removes it from the Tab
                                        ' order and paints it in the control background colour,
                                        ' while its text stays in place.
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STF" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STL" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STB" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STSF" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STB" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STS" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    End If

                                Next

                            End If
                        Next
                    Next

                ElseIf GroupBox4.Text = "HQ" Then

                    For Each tB As Object In GroupBox4.Controls
                        For Cnt2 As Integer = 0 To 15
                            If InStr(tB.name, "U2" & Cnt2.ToString("00")) <> 0 Then
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                    calculatethirdTier(subnetAnswers)

                    For Cnt = 0 To 2
                        For N As Integer = 0 To 2
                            If thirdTierNetwork(Cnt, N) = 257 Then

                                For Each tB As Object In GroupBox4.Controls

                                    If tB.name = "TTN" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTF" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTL" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTB" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTSF" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTB" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTS" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    End If

                                Next

                            End If
                        Next
                    Next

                End If

                ' the following code pertains to the vlsm table on the second, third, fourth tabpage
            ElseIf sender.text = "Branch B" Then

                ' Same row-digit rule as for HQ: selecting Branch B in SF0 reads N00, N10, N20 and
                ' the matching F, L and B boxes.
                Dim Cnt As Integer = sender.name.substring(2, 1)
                ' The array is declared afresh in each branch, so every selection starts from
                ' zeros and no value carries over from a previous event.
                Dim subnetAnswers(15) As UInteger
                subnetAnswers(0) = firstTierCorrectCidr
                For Each ctl As Object In Me.Controls
                    For N As Integer = 0 To 2
                        If ctl.name = "N" & N & Cnt And ctl.text <> Nothing Then
                            ' N column offset 1: N20 for row 0 is stored at index 3.
                            subnetAnswers(N + 1) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For F As Integer = 0 To 2
                        If ctl.name = "F" & F & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(F + 4) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For L As Integer = 0 To 2
                        If ctl.name = "L" & L & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(L + 7) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For B As Integer = 0 To 2
                        If ctl.name = "B" & B & Cnt And ctl.text <> Nothing Then
                            ' B column offset 10: B10 for row 0 lands at index 11.
                            subnetAnswers(B + 10) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For Cnt1 As Integer = 0 To 2
                        subnetAnswers(Cnt1 + 13) = firstTierSubnetMask(Cnt1)
                    Next
                Next

                ' Label matching is an exact comparison of the group box title with the text
                ' chosen in the sender.
                If GroupBox2.Text = "Branch B" Then

                    For Each tB As Object In GroupBox2.Controls
                        For Cnt2 As Integer = 0 To 15
                            If InStr(tB.name, "U0" & Cnt2.ToString("00")) <> 0 Then
                                ' Here index 12 lands in a box whose name contains U012.
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                ElseIf GroupBox3.Text = "Branch B" Then

                    For Each tB As Object In GroupBox3.Controls
                        For Cnt2 As Integer = 0 To 15
                            If InStr(tB.name, "U1" & Cnt2.ToString("00")) <> 0 Then
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                    ' Same order as for HQ: display in GroupBox3, then calculateSecondTier, then
                    ' the 257 scan of secondTierNetwork.
                    calculateSecondTier(subnetAnswers)

                    For Cnt = 0 To 2
                        For N As Integer = 0 To 2
                            ' With a 257 at (1, 0) the boxes STN10, STF10, STL10, STB10 and STS10
                            ' are locked, along with STSF0 and STB0.
                            If secondTierNetwork(Cnt, N) = 257 Then

                                For Each tB As Object In GroupBox3.Controls

                                    If tB.name = "STN" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STF" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STL" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STB" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STSF" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STB" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STS" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    End If

                                Next

                            End If
                        Next
                    Next

                ElseIf GroupBox4.Text = "Branch B" Then

                    For Each tB As Object In GroupBox4.Controls
                        For Cnt2 As Integer = 0 To 15
                            If InStr(tB.name, "U2" & Cnt2.ToString("00")) <> 0 Then
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                    ' GroupBox4 follows the same pattern with calculatethirdTier and
                    ' thirdTierNetwork instead of the second-tier pair.
                    calculatethirdTier(subnetAnswers)

                    For Cnt = 0 To 2
                        For N As Integer = 0 To 2
                            ' The third-tier names use the TT prefix: a 257 at (1, 2) locks TTN12,
                            ' TTF12, TTL12, TTB12 and TTS12, and also TTSF2 and TTB2.
                            If thirdTierNetwork(Cnt, N) = 257 Then

                                For Each tB As Object In GroupBox4.Controls

                                    If tB.name = "TTN" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTF" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTL" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTB" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTSF" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTB" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTS" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    End If
                                Next

                            End If
                        Next
                    Next

                End If


            ElseIf sender.text = "Branch A" Then

                ' For SF6 this yields 6, so N06, N16, N26 and their F, L and B counterparts are
                ' read.
                Dim Cnt As Integer = sender.name.substring(2, 1)
                Dim subnetAnswers(15) As UInteger
                subnetAnswers(0) = firstTierCorrectCidr
                For Each ctl As Object In Me.Controls
                    For N As Integer = 0 To 2
                        If ctl.name = "N" & N & Cnt And ctl.text <> Nothing Then
                            ' Text such as "-1" or "abc" makes CUInt throw, which skips the rest
                            ' of this branch and goes to the Catch.
                            subnetAnswers(N + 1) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For F As Integer = 0 To 2
                        If ctl.name = "F" & F & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(F + 4) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For L As Integer = 0 To 2
                        If ctl.name = "L" & L & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(L + 7) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For B As Integer = 0 To 2
                        If ctl.name = "B" & B & Cnt And ctl.text <> Nothing Then
                            ' B26 for row 6 ends at index 12.
                            subnetAnswers(B + 10) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For Cnt1 As Integer = 0 To 2
                        subnetAnswers(Cnt1 + 13) = firstTierSubnetMask(Cnt1)
                    Next
                Next

                ' As in the other branches, a label present on more than one group box only
                ' reaches the first in this chain.
                If GroupBox2.Text = "Branch A" Then

                    For Each tB As Object In GroupBox2.Controls
                        For Cnt2 As Integer = 0 To 15
                            If InStr(tB.name, "U0" & Cnt2.ToString("00")) <> 0 Then
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                ElseIf GroupBox3.Text = "Branch A" Then

                    For Each tB As Object In GroupBox3.Controls
                        For Cnt2 As Integer = 0 To 15
                            ' Index 12 goes to a box whose name contains U112, index 0 to one
                            ' containing U100.
                            If InStr(tB.name, "U1" & Cnt2.ToString("00")) <> 0 Then
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                    calculateSecondTier(subnetAnswers)

                    For Cnt = 0 To 2
                        For N As Integer = 0 To 2
                            ' Rows are scanned Cnt-major, so (0, 0), (0, 1), (0, 2), (1, 0) and so
                            ' on are tested in turn.
                            If secondTierNetwork(Cnt, N) = 257 Then

                                For Each tB As Object In GroupBox3.Controls

                                    If tB.name = "STN" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STF" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STL" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STB" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STSF" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STB" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "STS" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    End If

                                Next

                            End If
                        Next
                    Next

                ElseIf GroupBox4.Text = "Branch A" Then

                    For Each tB As Object In GroupBox4.Controls
                        For Cnt2 As Integer = 0 To 15
                            If InStr(tB.name, "U2" & Cnt2.ToString("00")) <> 0 Then
                                tB.text = subnetAnswers(Cnt2)
                            End If
                        Next
                    Next

                    ' calculatethirdTier runs only after the array is displayed in GroupBox4, and
                    ' thirdTierNetwork is read once it returns.
                    calculatethirdTier(subnetAnswers)

                    For Cnt = 0 To 2
                        For N As Integer = 0 To 2
                            ' Only entries equal to 257 lead to locking; the rest of
                            ' thirdTierNetwork is not used here.
                            If thirdTierNetwork(Cnt, N) = 257 Then

                                For Each tB As Object In GroupBox4.Controls

                                    If tB.name = "TTN" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTF" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTL" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTB" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTSF" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTB" & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    ElseIf tB.name = "TTS" & Cnt & N Then
                                        tB.readonly = True
                                        tB.tabstop = False
                                        tB.backcolor = SystemColors.Control
                                    End If
                                Next

                            End If
                        Next
                    Next

                End If

            ElseIf sender.text = "WAN" Then

                ' The WAN branch gathers the array the same way but has one fixed destination that
                ' does not depend on group box titles.
                Dim Cnt As Integer = sender.name.substring(2, 1)
                Dim subnetAnswers(15) As UInteger
                subnetAnswers(0) = firstTierCorrectCidr
                For Each ctl As Object In Me.Controls
                    For N As Integer = 0 To 2
                        If ctl.name = "N" & N & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(N + 1) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For F As Integer = 0 To 2
                        If ctl.name = "F" & F & Cnt And ctl.text <> Nothing Then
                            ' F04 for row 4 goes to index 4 just as in the site branches.
                            subnetAnswers(F + 4) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For L As Integer = 0 To 2
                        If ctl.name = "L" & L & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(L + 7) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For B As Integer = 0 To 2
                        If ctl.name = "B" & B & Cnt And ctl.text <> Nothing Then
                            subnetAnswers(B + 10) = CUInt(ctl.text)
                            ctl.font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)
                        End If
                    Next
                    For Cnt1 As Integer = 0 To 2
                        subnetAnswers(Cnt1 + 13) = firstTierSubnetMask(Cnt1)
                    Next
                Next

                ' GroupBox5 is filled without checking its Text, using the U3 prefix: index 0 goes
                ' to a box containing U300 and index 15 to one containing U315.
                For Each tB As Object In GroupBox5.Controls
                    For Cnt2 As Integer = 0 To 15
                        If InStr(tB.name, "U3" & Cnt2.ToString("00")) <> 0 Then
                            tB.text = subnetAnswers(Cnt2)
                        End If
                    Next
                Next

                ' fillWANArray receives the array that was just shown; unlike the tier branches,
                ' no boxes are locked afterwards.
                fillWANArray(subnetAnswers)


            End If


        Catch ex As Exception
            ' One message covers every failure and does not name the box that held the bad value.
            MsgBox("Invalid input detected in the relevant fields.")
            ' Clearing the sender raises TextChanged again, and because empty text matches none of
            ' the labels, that second call does nothing; the label must be entered again to retry.
            sender.text = ""
        End Try

    End Sub

End Class
