''' <summary>
''' Figures of the forms on several populations (Form11 to Form14), checked against a hand calculation.
''' </summary>
Public Class SeveralPopulationsTests
    ' Form11, no prior: F = Σ n_i (μ_i - x̄_i)² / (3 · ΣS_i/(N - 3)) with 3 and N - 3 degrees of
    ' freedom. n1 = 10, the others 2 (N = 14), S_i = 100 and x̄1 = 5: the mean square is 300/11 =
    ' 27.27, F = 10 · 25/(3 · 27.27) = 3.0556 ≈ 3.06 on 3 and 11.
    <Fact>
    Sub Form11FAndDegreesOfFreedom()
        UI.Run(Sub()
                   Dim f = Module1.F11
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDown1.Value = 10
                   f.kansokuheikinBar.Value = 50
                   UI.Pump()
                   Assert.Equal(3.06, CDbl(f.fLabel.Text), 2)
                   Assert.Equal("3", f.LabelJigojiyudo.Text)
                   Assert.Equal("11", f.LabelJigoshaku.Text)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form12, no prior, Bartlett's D = (ν ln(ΣS/ν) - Σ ν_i ln(S_i/ν_i)) / (1 + (Σ 1/ν_i - 1/ν)/6)
    ' with ν_i = n_i - 1, ν = Σ ν_i. n1 = 10, S1 = 1000, the others n = 2, S = 10: ν = 11,
    ' 11 ln(1020/11) - 9 ln(1000/9) - 2 ln 10 = 2.8263, over 1 + (1/9 + 2 - 1/11)/6 = 1.3367,
    ' gives D = 2.1144 ≈ 2.11.
    <Fact>
    Sub Form12BartlettD()
        UI.Run(Sub()
                   Dim f = Module1.F12
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDown1.Value = 10
                   f.heihouwaBar.Value = 1000
                   UI.Pump()
                   Assert.Equal(2.11, CDbl(f.DLabel.Text), 2)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form13, posterior of ρ ∝ (1 - ρ²)^((n-4)/2) / (1 - ρr)^(n-1.5) on the grid ρ = -1 + 0.004i,
    ' i = 0..500. n = 15, r = 0.3: the grid sum over i = 250..375 (ρ 0 to 0.5, both ends whole)
    ' over the sum over all i is 0.6641 by hand (the exact integral gives 0.6600).
    <Fact>
    Sub Form13CorrelationRangeProbability()
        UI.Run(Sub()
                   Dim f = Module1.F13
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDown2.Value = 15
                   f.maeshakuBar.Value = 1300
                   f.TrackBarJogen.Value = 375
                   f.TrackBarKagen.Value = 250
                   UI.Pump()
                   Assert.Equal(0.5, CDbl(f.LabelJogen.Text))
                   Assert.Equal(0.0, CDbl(f.LabelKagen.Text))
                   Assert.Equal(0.6641, CDbl(f.probValue.Text), 4)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form14, no prior: each mean element is t with n - 2 degrees of freedom and scale S/(n(n - 4)).
    ' n = 10, S = 400: t(8) · (400/60)^(1/2) = 2.306004 · 2.581989 = 5.9541 on 8.
    <Fact>
    Sub Form14HalfWidthAndDegreesOfFreedom()
        UI.Run(Sub()
                   Dim f = Module1.F14
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.NumericUpDown1.Value = 10
                   UI.Pump()
                   Assert.Equal(5.9541, CDbl(f.LabelKakushin2.Text), 4)
                   Assert.Equal("8", f.LabelatoJiyu1.Text)
                   f.ButtonReSet.PerformClick()
                   f.Hide()
               End Sub)
    End Sub
End Class
