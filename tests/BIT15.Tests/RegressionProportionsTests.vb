''' <summary>
''' Regression (Form21, Form22), two proportions (FormExtra2, FormExtra3), the version dialog and
''' the splash's English, each against a hand calculation or the texts the program shows.
''' </summary>
Public Class RegressionProportionsTests
    ' Form21, mode a, n = 10, S = 1000: ν = n - 2 = 8 and the half-width is t(8)·(S/(n(n - 2)))^(1/2)
    ' = 2.306004 · (1000/80)^(1/2) = 8.15296.
    <Fact>
    Sub Form21InterceptHalfWidth()
        UI.Run(Sub()
                   Dim f = Module1.F21
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.NumericUpDown1.Value = 10
                   UI.Pump()
                   Assert.Equal("8", f.LabelatoJiyu1.Text)
                   Assert.Equal(8.15296, CDbl(f.LabelKakushin2.Text), 4)
                   f.ButtonReSet.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form22, n = 3, S = 10: σe² ~ S/χ²(1), so P(σe² ≤ 10) = P(χ²(1) ≥ 1) = P(|Z| ≥ 1) = 0.3173.
    ' The bound 10 is bar 125 at 0.08 a step; the form sums pixel heights, so allow ±0.005.
    <Fact>
    Sub Form22UpperBoundProbability()
        UI.Run(Sub()
                   Dim f = Module1.F22
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.TrackBarJogen.Value = 125
                   UI.Pump()
                   Assert.InRange(CDbl(f.probValue.Text), 0.3123, 0.3223)
                   f.ButtonReSet.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' FormExtra2, no prior, counts 30/10 and 10/10: Be(31, 11) and Be(11, 11); the difference has
    ' mean 31/42 - 11/22 = 0.238095 and variance 31·11/(42²·43) + 11·11/(22²·23) = 0.0153652.
    <Fact>
    Sub FormExtra2DifferenceOfProportions()
        UI.Run(Sub()
                   Dim f = Module1.FEX2
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDownA1.Value = 30
                   UI.Pump()
                   Assert.Equal(0.238095, CDbl(f.LabelJigoheikin.Text), 6)
                   Assert.Equal(0.0153652, CDbl(f.LabelJigobunsan.Text), 7)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' FormExtra3, no prior, counts 20/5 and 5/5: log((20.5/5.5)/(5.5/5.5)) = ln 3.72727 = 1.3157 and
    ' variance 1/21 + 1/6 + 1/6 + 1/6 = 0.5476.
    <Fact>
    Sub FormExtra3LogOddsRatio()
        UI.Run(Sub()
                   Dim f = Module1.FEX3
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDownA1.Value = 20
                   UI.Pump()
                   Assert.Equal(1.3157, CDbl(f.LabelJigoheikin.Text), 4)
                   Assert.Equal(0.5476, CDbl(f.LabelJigobunsan.Text), 4)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' A tool's バージョン情報 button opens Module1.versionD modally; it shows the splash's name and
    ' version lines, and one click on OK ends it. Should OK leave it open, the second tick ends the
    ' dialog, so the test fails rather than hangs.
    <Fact>
    Sub VersionDialogShowsVersionsAndOkCloses()
        UI.Run(Sub()
                   Dim f = Module1.FEX2
                   Dim d = Module1.versionD
                   UI.Show(f)
                   Dim ticks = 0
                   Dim texts As String() = Nothing
                   Dim t As New Windows.Forms.Timer With {.Interval = 200}
                   AddHandler t.Tick, Sub()
                                          If Not d.Visible Then Return
                                          ticks += 1
                                          If ticks = 1 Then
                                              texts = {d.Text, d.Label1.Text, d.Label4.Text, d.Label3.Text}
                                              d.Button1.PerformClick()
                                          Else
                                              d.DialogResult = DialogResult.Cancel
                                          End If
                                      End Sub
                   t.Start()
                   f.Button2.PerformClick()
                   t.Stop()
                   Assert.Equal({"バージョン情報", "Bayesian Inference Tool", "ver.1.0   3  Feb. 2008", "ver.1.6   22  Aug. 2022"}, texts)
                   Assert.Equal(1, ticks)
                   Assert.False(d.Visible)
                   f.Hide()
               End Sub)
    End Sub

    ' The splash's red line counts its clicks 0, 1, 2: the second click turns the texts English,
    ' the third only resets the count, the fourth shows Japanese again. The count then stays at 1
    ' (no click brings it back to 0 with Japanese shown); no other test clicks or reads these labels.
    ' The splash is shown modally, as main shows it (a splash once shown modelessly hangs a later
    ' ShowDialog under Mono); Enter ends it.
    <Fact>
    Sub SplashNoticeClicksTurnItEnglish()
        UI.Run(Sub()
                   Dim p = Module1.PortalGamen
                   Dim texts As New List(Of String)
                   Dim click = Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(p.Label6, {EventArgs.Empty})
                   Dim t As New Windows.Forms.Timer With {.Interval = 200}
                   AddHandler t.Tick, Sub()
                                          If Not p.Visible Then Return
                                          t.Stop()
                                          click()
                                          click()
                                          texts.Add(p.Label6.Text)
                                          texts.Add(p.Label5.Text)
                                          click()
                                          click()
                                          texts.Add(p.Label6.Text)
                                          p.Button1.PerformClick()
                                      End Sub
                   t.Start()
                   p.ShowDialog()
                   Assert.Equal("※Click this string and display the sentences of this screen in Japanese.", texts(0))
                   Assert.StartsWith("Since the developer", texts(1))
                   Assert.Equal("※この画面の文言を英語表示にする際は、何回かこの文字列をクリックしてください", texts(2))
               End Sub)
    End Sub
End Class
