Imports System.Reflection

Public Class TypingTests

    ''' <summary>Hands a key's down and character messages to a box, as the keyboard does.</summary>
    Private Shared Sub Press(target As TextBox, key As Keys, character As Char)
        ' WndProc is protected on Control, so reflection is used to feed messages straight to the
        ' box.
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' &H100 is WM_KEYDOWN carrying the virtual-key code; &H102 is WM_CHAR carrying the
        ' character, as a real key press sends.
        wndProc.Invoke(target, {Message.Create(target.Handle, &H100, New IntPtr(key), IntPtr.Zero)})
        wndProc.Invoke(target, {Message.Create(target.Handle, &H102, New IntPtr(AscW(character)), IntPtr.Zero)})
    End Sub

    <Theory>
    <InlineData(Keys.OemPeriod)>
    <InlineData(Keys.Decimal)>
    Sub PeriodMovesToTheNextBox(key As Keys)
        ' Both the main-row and keypad period keys must end the octet: the period is not kept and
        ' focus moves on.
        Run(Sub()
                Dim form = My.Forms.form1
                form.Activate()
                form.OctetTextbox1.Text = ""
                Assert.True(form.OctetTextbox1.Focus())
                Press(form.OctetTextbox1, Keys.D1, "1"c)
                Press(form.OctetTextbox1, Keys.D0, "0"c)
                Press(form.OctetTextbox1, key, "."c)
                Assert.Equal("10", form.OctetTextbox1.Text)
                Assert.True(form.OctetTextbox2.Focused)
            End Sub)
    End Sub

    <Fact>
    Sub FocusingAnAddressBoxSelectsItsText()
        Run(Sub()
                Dim form = My.Forms.form1
                form.Activate()
                form.cidrTextbox.Text = "24"
                form.OctetTextbox1.Focus()
                ' Focus is away and nothing is selected, so only the refocus can select both
                ' digits.
                form.cidrTextbox.Select(2, 0)
                form.cidrTextbox.Focus()
                Assert.Equal("24", form.cidrTextbox.SelectedText)
            End Sub)
    End Sub

End Class
