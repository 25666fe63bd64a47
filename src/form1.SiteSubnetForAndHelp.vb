' Copies a finished subnet answer from the second or third site table into the WAN table when the
' user types WAN into that site's tier box, and opens the help forms from the menu. The shared
' handler reads a tier letter and a column digit from the sender's name. It gathers the matching
' boxes of GroupBox3 or GroupBox4, plus that tier's CIDR and subnet mask, into one sixteen-slot
' array, and strikes through each copied box. It then writes the array into the GroupBox5 boxes
' and passes it to fillWANArray. It reads secondTierCorrectCidr, thirdTierCorrectCidr,
' secondTierSubnetMask and thirdTierSubnetMask but never writes them.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the nine tier boxes. It acts only when a second or third tier box's text becomes
    ''' exactly "WAN", which is case-sensitive. Members are late-bound on Object, so this file needs
    ''' Option Strict Off.
    ''' </summary>
    Private Sub subForWAN_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FTSF0.TextChanged, FTSF1.TextChanged, FTSF2.TextChanged, STSF0.TextChanged, STSF1.TextChanged, STSF2.TextChanged, TTSF0.TextChanged, TTSF1.TextChanged, TTSF2.TextChanged
        Try
            If sender.text = "WAN" Then
                ' The tier letter and column digit come from the sender's name: for TTSF2, tier is
                ' "T" and col is 2, the string "2" being converted to Integer through late
                ' binding.
                Dim tier As String = sender.name.substring(0, 1)
                Dim col As Integer = sender.name.substring(4, 1)
                ' Slot 0 holds the CIDR, slots 1-3, 4-6, 7-9 and 10-12 take the three boxes of the
                ' N, F, L and B rows, and slots 13-15 take the mask; a slot whose box is blank
                ' stays 0, because blank text equals Nothing in VB string comparison.
                Dim subnetAnswers(15) As UInteger


                If tier = "S" Then
                    subnetAnswers(0) = secondTierCorrectCidr

                    For Each item As Object In GroupBox3.Controls
                        For i = 0 To 2

                            ' With col 1 the names sought are STN01, STN11 and STN21; each control
                            ' is checked against all twelve names, so the order of
                            ' GroupBox3.Controls doesn't matter.
                            If item.name = ("STN" & i & col) And item.text <> Nothing Then
                                ' Non-numeric text fails this conversion to UInteger. The Catch
                                ' below reports it and empties the tier box, leaving boxes already
                                ' struck through and the WAN table unchanged.
                                subnetAnswers(i + 1) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next

                        For i = 0 To 2

                            If item.name = ("STF" & i & col) And item.text <> Nothing Then
                                subnetAnswers(i + 4) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next

                        For i = 0 To 2

                            If item.name = ("STL" & i & col) And item.text <> Nothing Then
                                subnetAnswers(i + 7) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next

                        For i = 0 To 2

                            If item.name = ("STB" & i & col) And item.text <> Nothing Then
                                subnetAnswers(i + 10) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next

                        For i = 0 To 2
                            ' This runs once per control and rewrites the same mask values each
                            ' time; it only runs if GroupBox3 holds at least one control,
                            ' otherwise slots 13-15 stay 0.
                            subnetAnswers(i + 13) = secondTierSubnetMask(i)
                        Next

                    Next
                ElseIf tier = "T" Then

                    subnetAnswers(0) = thirdTierCorrectCidr

                    For Each item As Object In GroupBox4.Controls
                        For i = 0 To 2

                            If item.name = ("TTN" & i & col) And item.text <> Nothing Then
                                subnetAnswers(i + 1) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next

                        For i = 0 To 2

                            If item.name = ("TTF" & i & col) And item.text <> Nothing Then
                                subnetAnswers(i + 4) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next

                        For i = 0 To 2

                            If item.name = ("TTL" & i & col) And item.text <> Nothing Then
                                subnetAnswers(i + 7) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next

                        For i = 0 To 2

                            If item.name = ("TTB" & i & col) And item.text <> Nothing Then
                                subnetAnswers(i + 10) = item.text
                                item.font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout)

                            End If

                        Next
                        For i = 0 To 2
                            subnetAnswers(i + 13) = thirdTierSubnetMask(i)
                        Next
                    Next
                Else
                    ' The first site's table ("F") has no worked-out tier of its own to copy, so
                    ' the WAN table is left as it is.
                    Exit Sub
                End If

                For Each item As Object In GroupBox5.Controls
                    For i = 0 To 15
                        ' InStr returns the match position, which counts as True when nonzero, so
                        ' a name containing U307 receives slot 7; the two-digit format keeps slot
                        ' 1 (U301) from also matching names with U310 to U315.
                        If InStr(item.name, "U3" & i.ToString("00")) Then
                            item.text = subnetAnswers(i)
                        End If
                    Next
                Next


                ' fillWANArray receives the same array that was just written to the boxes, so the
                ' table and the array hold identical values.
                fillWANArray(subnetAnswers)
            End If
        Catch ex As Exception
            MsgBox("Invalid input detected in the relevant fields.")
            ' Clearing the box raises TextChanged again, but the empty text isn't WAN, so that
            ' call does nothing.
            sender.text = ""
        End Try

    End Sub

    ''' <summary>
    ''' The three menu handlers show their forms with Show, which is modeless, so the main form
    ''' stays usable while they are open.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.Show()
    End Sub

    Private Sub HowToToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToToolStripMenuItem1.Click
        HowToBox.Show()
    End Sub

    Private Sub CheatSheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheatSheetToolStripMenuItem.Click
        CheatSheetBox.Show()
    End Sub

End Class
