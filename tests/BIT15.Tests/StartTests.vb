Public Class StartTests
    <Fact>
    Sub MainShowsSplashThenMenu()
        UI.Run(Sub()
                   Dim shown As Boolean = False
                   Dim t As New Timer With {.Interval = 200}
                   AddHandler t.Tick, Sub()
                                          If Module1.PortalGamen.Visible Then
                                              Module1.PortalGamen.Button1.PerformClick()
                                          ElseIf Module1.Sagyo.Visible Then
                                              shown = True
                                              t.Stop()
                                              Module1.Sagyo.Close()
                                          End If
                                      End Sub
                   t.Start()
                   Module1.main()
                   Assert.True(shown)
               End Sub)
    End Sub
End Class
