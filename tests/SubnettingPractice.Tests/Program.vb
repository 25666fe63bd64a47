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
                        For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                            seen.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                            box.Close()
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
End Module
