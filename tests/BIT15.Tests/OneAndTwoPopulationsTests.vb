''' <summary>
''' Figures of the one- and two-population forms (Form1, Form2, Form4, Form5), checked against a hand
''' calculation.
''' </summary>
Public Class OneAndTwoPopulationsTests
    ' Form1, no prior: the posterior is N(x̄, σ²/n). σ² = 100, n = 4 gives 100/4 = 25, and the 95%
    ' half-width is 1.96·√25 = 9.8. With n = 3 it is 1.96·√(100/3) = 11.3161 to four places, also
    ' after a range bar moves.
    <Fact>
    Sub Form1PosteriorVarianceAndHalfWidth()
        UI.Run(Sub()
                   Dim f = Module1.F1
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDown2.Value = 4
                   UI.Pump()
                   Assert.Equal(25.0, CDbl(f.LabelJigobunsan.Text), 4)
                   Assert.Equal(9.8, CDbl(f.LabelKakushin2.Text), 4)
                   f.NumericUpDown2.Value = 3
                   f.TrackBarJogen.Value = 200
                   UI.Pump()
                   Assert.Equal("11.3161", f.LabelKakushin2.Text)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form2, no prior, n = 5, S = 20: σ² ~ X⁻²(5, 20), i.e. 20/σ² ~ χ²(5), so
    ' P(σ² ≤ 5) = P(χ²(5) ≥ 4) = erfc(√2) + √(8/π)·e⁻²·(1 + 4/3) = 0.5494. The form's figure is a
    ' pixel sum over steps of 0.04 (scale 2, bound 125·0.04 = 5) and reads 0.5517: within ±0.005.
    <Fact>
    Sub Form2ProbabilityUpToTheBound()
        UI.Run(Sub()
                   Dim f = Module1.F2
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDown2.Value = 5
                   f.heihouwaBar.Value = 20
                   f.yokoScaleBar.Value = 2
                   f.TrackBarJogen.Value = 125
                   UI.Pump()
                   Assert.Equal("5", f.LabelJigojiyudo.Text)
                   Assert.InRange(CDbl(f.LabelPost.Text), 0.5444, 0.5544)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form4, no prior, n = 5, S = 20: σ² ~ X⁻²(n - 1, S) = X⁻²(4, 20), so
    ' P(σ² ≤ 5) = P(χ²(4) ≥ 4) = e⁻²·(1 + 2) = 0.4060. A pixel sum as in Form2 (it reads 0.4082):
    ' within ±0.005.
    <Fact>
    Sub Form4ProbabilityUpToTheBound()
        UI.Run(Sub()
                   Dim f = Module1.F4
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.NumericUpDown2.Value = 5
                   f.heihouwaBar.Value = 20
                   f.yokoScaleBar.Value = 2
                   f.TrackBarJogen.Value = 125
                   UI.Pump()
                   Assert.Equal("4", f.LabelJigojiyudo.Text)
                   Assert.InRange(CDbl(f.LabelPost.Text), 0.401, 0.411)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form5, prior on, σ² = 100, σo² = 10, n1 = n2 = 1: each mean's posterior variance is
    ' 1/(1/100 + 1/10) = 9.0909, and the difference's is 2·9.0909 = 18.1818.
    <Fact>
    Sub Form5PosteriorVarianceOfTheDifference()
        UI.Run(Sub()
                   Dim f = Module1.F5
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.RadioButton2.Checked = True
                   UI.Pump()
                   Assert.Equal(18.1818, CDbl(f.LabelJigobunsan.Text), 4)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub
End Class
