Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once through its own entry point, on a thread of its own, and runs each
''' test's steps on that thread, where My.Forms.form1 is the main form that the program shows.
''' </summary>
Module Program
    Private mainForm As form1

    Sub Run(steps As Action)
        If mainForm Is Nothing Then
            Dim ui As New Thread(Sub() GetType(form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
            ui.SetApartmentState(ApartmentState.STA)
            ui.IsBackground = True
            ui.Start()
            ' Closing the main form ends the program's message loop and thread, as a user does
            ' when leaving it, so the test domain can unload.
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                 mainForm.Invoke(Sub() mainForm.Close())
                                                                 ui.Join(5000)
                                                             End Sub
            Do Until mainForm IsNot Nothing AndAlso mainForm.Visible AndAlso mainForm.InvokeRequired
                Thread.Sleep(100)
                mainForm = Application.OpenForms.OfType(Of form1)().FirstOrDefault()
            Loop
        End If
        mainForm.Invoke(steps)
    End Sub

    ''' <summary>
    ''' Runs the steps on the program's thread, closing each message box that they open, and
    ''' returns the boxes' texts in order.
    ''' </summary>
    Function Messages(steps As Action) As List(Of String)
        Dim seen As New List(Of String)
        Run(Sub()
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick,
                    Sub()
                        For Each dialog In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                            seen.Add(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog))
                            dialog.Close()
                        Next
                    End Sub
                closer.Start()
                Try
                    steps()
                Finally
                    closer.Dispose()
                End Try
            End Sub)
        Return seen
    End Function

    ''' <summary>
    ''' Types the address ("192.168.1.0/24") and host counts into the main form as a user does,
    ''' with 2-Tier where there is no branch B and 3-Tier where there is, and presses Fill Form;
    ''' returns the messages that it showed.
    ''' </summary>
    Function FillForm(address As String, hq As String, branchA As String, Optional branchB As String = Nothing) As List(Of String)
        Return Messages(Sub()
                            Dim form = My.Forms.form1
                            If branchB Is Nothing Then form.twoTierRadio.Checked = True Else form.threeTierRadio.Checked = True
                            form.noVlanRadio.Checked = True
                            Dim parts = address.Split("."c, "/"c)
                            form.OctetTextbox1.Text = parts(0)
                            form.OctetTextbox2.Text = parts(1)
                            form.OctetTextbox3.Text = parts(2)
                            form.OctetTextbox4.Text = parts(3)
                            form.cidrTextbox.Text = parts(4)
                            form.hqTextBox.Text = hq
                            form.branchATextBox.Text = branchA
                            If branchB IsNot Nothing Then form.branchBTextBox.Text = branchB
                            form.newSubnetButton.PerformClick()
                        End Sub)
    End Function

    ''' <summary>The main form's text box of that name, wherever it sits.</summary>
    Function Box(name As String) As TextBox
        Return My.Forms.form1.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Types the right answers into the open network, first, last and broadcast boxes of a first tier row.</summary>
    Sub TypeFirstTierRow(row As Integer)
        For octet = 0 To 2
            For Each answer In {("N", firstTierNetwork), ("F", firstTierFirstHost), ("L", firstTierLastHost), ("B", firstTierBroadcast)}
                If Not Box(answer.Item1 & octet & row).ReadOnly Then Box(answer.Item1 & octet & row).Text = answer.Item2(octet, row)
            Next
        Next
    End Sub

    ''' <summary>Types a wrong, then a right answer into a box, checking the colour that each gives.</summary>
    Sub AssertMarks(name As String, right As String, wrong As String)
        Box(name).Text = wrong
        Assert.Equal(Color.LightCoral, Box(name).BackColor)
        Box(name).Text = right
        Assert.Equal(Color.LightBlue, Box(name).BackColor)
    End Sub
End Module
