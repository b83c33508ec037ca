''' <summary>
''' Runs test code on one long-lived STA thread, the thread that first touches Module1 and so
''' creates and owns every form, as the program's own main thread does.
''' </summary>
Module UI
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly thread As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Sub Run(body As Action)
        Dim err As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             err = ex
                         Finally
                             ' A failed test must not leave its form on screen for the next one. Nor
                             ' disabled: under Mono a ShowDialog disables every open form (hidden ones
                             ' too) and enables them again only when the dialog raises FormClosed, which
                             ' a dialog ended by hiding (the splash's Button1) never does; PerformClick
                             ' on a disabled form's button does nothing.
                             For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                 f.Enabled = True
                                 f.Hide()
                             Next
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ''' <summary>Shows the form and lets it take its place on screen before the test clicks it.</summary>
    Sub Show(f As Form)
        f.Show()
        Pump()
    End Sub

    ''' <summary>Shows the form at the screen's top left, so that all of it can be read off the screen.</summary>
    Sub ShowAtOrigin(f As Form)
        Show(f)
        f.Location = Point.Empty
        f.Activate()
        Pump()
    End Sub

    ''' <summary>Lets the form handle its pending messages (paints, layout).</summary>
    Sub Pump()
        For k = 1 To 5
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub
End Module
