Public Class StartTests
    <Fact>
    Sub MainShowsSplashThenMenu()
        UI.Run(Sub()
                   Dim shown As Boolean = False
                   Dim t As New Windows.Forms.Timer With {.Interval = 200}
                   AddHandler t.Tick, Sub()
                                          If Module1.PortalGamen.Visible Then
                                              Module1.PortalGamen.Button1.PerformClick()
                                          ElseIf Module1.Sagyo.Visible Then
                                              shown = True
                                              t.Stop()
                                              Module1.Sagyo.Close()
                                          End If
                                      End Sub
                   ' A menu as new as at the program's start (other tests show and hide the shared one).
                   Module1.Sagyo = New Sagyo()
                   t.Start()
                   Module1.main()
                   ' Closing the main form disposed the shared menu; later tests get a new one.
                   Module1.Sagyo = New Sagyo()
                   Assert.True(shown)
               End Sub)
    End Sub

    <Fact>
    Sub QuitOnSplashEndsWithoutMenu()
        UI.Run(Sub()
                   Dim shown As Boolean = False
                   Dim t As New Windows.Forms.Timer With {.Interval = 200}
                   AddHandler t.Tick, Sub()
                                          If Module1.PortalGamen.Visible Then
                                              Module1.PortalGamen.Button2.PerformClick()
                                          ElseIf Module1.Sagyo.Visible Then
                                              shown = True
                                              Module1.Sagyo.Close()
                                          End If
                                      End Sub
                   t.Start()
                   Module1.main()
                   t.Stop()
                   ' The shared splash keeps Abort, which a later ShowDialog would return again.
                   Module1.PortalGamen.DialogResult = DialogResult.None
                   Assert.False(shown)
               End Sub)
    End Sub

    ''' <summary>
    ''' Form1 and Form4 must have no window on screen until the menu shows them. Under Mono a
    ''' mapped ghost window still reports Visible = False, so the X window's map state is read too.
    ''' </summary>
    <Fact>
    Sub ToolFormsStayHiddenAfterStart()
        UI.Run(Sub()
                   For Each f As Form In {Module1.F1, Module1.F4}
                       Assert.False(f.Visible)
                       Assert.False(Mapped(f), f.Name & " has a mapped window")
                   Next
               End Sub)
    End Sub

    Private Shared Function Mapped(f As Form) As Boolean
        If Not f.IsHandleCreated Then Return False
        Dim t = GetType(Form).Assembly.GetType("System.Windows.Forms.Hwnd")
        Dim flags = Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic
        Dim hwnd = t.GetMethod("ObjectFromHandle", flags).Invoke(Nothing, {f.Handle})
        Return CBool(t.GetProperty("Mapped", flags).GetValue(hwnd))
    End Function
End Class
