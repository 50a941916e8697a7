' Runs the tests' window work on one thread with a message loop, as the program runs its forms.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    Private host As Control

    Sub New()
        Dim ready As New Threading.ManualResetEvent(False)
        Dim created As Control = Nothing
        Dim windowthread = New Threading.Thread(Sub()
                                                    created = New Control()
                                                    created.CreateControl()
                                                    ready.Set()
                                                    Application.Run()
                                                End Sub)
        windowthread.IsBackground = True
        windowthread.SetApartmentState(Threading.ApartmentState.STA)
        windowthread.Start()
        ready.WaitOne()
        host = created
    End Sub

    ' Runs the test's steps on the window thread, with a new main window shown and loaded.
    Sub Run(steps As Action(Of mainwindow))
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        host.Invoke(Sub()
                        Dim window = OfficeMonkey.My.MyProject.Forms.mainwindow
                        Try
                            window.Show()
                            steps(window)
                        Catch ex As Exception
                            failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                        Finally
                            window.Close()
                        End Try
                    End Sub)
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Answers the next file dialog with a path, as a person who types it and presses Open or Save.
    Sub AnswerFileDialog(path As String)
        Dim wait As New Timer With {.Interval = 100}
        AddHandler wait.Tick, Sub()
                                  Dim dialog = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "DialogForm")
                                  If dialog Is Nothing Then Return
                                  wait.Stop()
                                  dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                  dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                              End Sub
        wait.Start()
    End Sub
End Module
