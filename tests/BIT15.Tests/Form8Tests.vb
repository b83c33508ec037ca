''' <summary>
''' Sets two-group variance inputs on the form from Module1.F8 and checks its degrees of freedom,
''' scales, F-ratio bounds and probabilities against hand figures from the conjugate-prior formulas.
''' SetInputs gives most tests one fixed state, entering the counts in an order that keeps the
''' form's cap on prior plus sample count from changing them. Other tests cover the no-prior stars,
''' counts set past the cap, the bound's position and scale, and the language switch.
''' </summary>
Public Class Form8Tests
    ' Conjugate prior: νo1 = 5, νo2 = 6, n1 = 10, n2 = 8, λo1 = 20, λo2 = 30, S1² = 40, S2² = 25,
    ' bound x = 250 steps at scale 1 (sc = 0.004), so x = 1.
    Private Sub SetInputs(f As Form8)
        ' The prior mode is chosen first so that the prior labels show figures; under RadioButton1
        ' they read stars, as NoPriorShowsStarsForPriorFigures checks.
        f.RadioButton2.Checked = True
        ' Prior counts down first, so the cap on νo + n never pulls a new value back.
        f.NumericUpDown1.Value = 3
        f.NumericUpDown4.Value = 3
        f.NumericUpDown2.Value = 10
        f.NumericUpDown3.Value = 8
        ' With the sample counts at 10 and 8, the prior counts rise to 5 and 6, giving sums of 15
        ' and 14, below the cap of 29 that CappedCountsNeverThrow finds.
        f.NumericUpDown1.Value = 5
        f.NumericUpDown4.Value = 6
        f.maeshakuBar.Value = 20
        f.maeshakuBar2.Value = 30
        f.heihouwaBar.Value = 40
        f.heihouwaBar2.Value = 25
        f.yokoScaleBar.Value = 0
        f.TrackBarJogen.Value = 250
        UI.Pump()
    End Sub

    <Fact>
    Sub PosteriorFiguresFollowFormulaBlock()
        UI.Run(Sub()
                   Dim f = Module1.F8
                   UI.Show(f)
                   SetInputs(f)
                   ' ν1 = 10 - 1 + 5, ν2 = 8 - 1 + 6; λ1 = 40 + 20, λ2 = 25 + 30.
                   Assert.Equal("14", f.LabelJigojiyudo.Text)
                   Assert.Equal("13", f.LabelJigoshaku.Text)
                   ' The prior pair reads νo1 and νo2 (5 and 6), and the four labels after it read
                   ' λo1, λo2, S1² and S2² unchanged.
                   Assert.Equal("5", f.LabelMaeJiyudo.Text)
                   Assert.Equal("6", f.LabelMaeshaku.Text)
                   Assert.Equal("20", f.Label17.Text)
                   Assert.Equal("30", f.Label68.Text)
                   Assert.Equal("40", f.Label19.Text)
                   Assert.Equal("25", f.Label61.Text)
                   ' σ2²/σ1² bound x・λ2・ν1/(λ1・ν2): 55・14/(60・13) and 30・5/(20・6).
                   Assert.Equal(0.9872, CDbl(f.LabelFchi.Text), 4)
                   Assert.Equal(1.25, CDbl(f.LabelmaeFchi.Text), 4)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub ProbabilityUpToBoundIsFDistributions()
        UI.Run(Sub()
                   Dim f = Module1.F8
                   UI.Show(f)
                   SetInputs(f)
                   ' P(F(14,13) <= 1) and P(F(5,6) <= 1), from the regularized incomplete beta
                   ' function (mpmath), checked by numeric integration of the density.
                   Assert.InRange(CDbl(f.LabelPost.Text), 0.4973 - 0.005, 0.4973 + 0.005)
                   Assert.InRange(CDbl(f.probValue.Text), 0.5106 - 0.005, 0.5106 + 0.005)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub NoPriorShowsStarsForPriorFigures()
        UI.Run(Sub()
                   Dim f = Module1.F8
                   UI.Show(f)
                   SetInputs(f)
                   f.RadioButton1.Checked = True
                   UI.Pump()
                   ' Each prior figure, and the prior probability, falls back to three stars once
                   ' no prior is chosen.
                   For Each l In {f.LabelMaeJiyudo, f.LabelMaeshaku, f.Label17, f.Label68, f.LabelmaeFchi, f.probValue}
                       Assert.Equal("***", l.Text)
                   Next
                   ' Posterior from the samples alone: ν1 = n1 - 1, ν2 = n2 - 1.
                   Assert.Equal("9", f.LabelJigojiyudo.Text)
                   Assert.Equal("7", f.LabelJigoshaku.Text)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub CappedCountsNeverThrow()
        UI.Run(Sub()
                   Dim f = Module1.F8
                   Dim err As Exception = Nothing
                   ' Exceptions raised in handlers on the UI thread go to
                   ' Application.ThreadException rather than to the test, so they are captured
                   ' here and checked for null afterwards; Finally detaches the handler even if a
                   ' step throws.
                   Dim h As Threading.ThreadExceptionEventHandler = Sub(s, a) err = a.Exception
                   AddHandler Application.ThreadException, h
                   Try
                       UI.Show(f)
                       f.RadioButton2.Checked = True
                       ' Each box is set past the cap against a partner that is already high: 25 +
                       ' 26 asks for 51 in both groups.
                       f.NumericUpDown2.Value = 25
                       f.NumericUpDown1.Value = 26
                       f.NumericUpDown4.Value = 26
                       f.NumericUpDown3.Value = 25
                       UI.Pump()
                   Finally
                       RemoveHandler Application.ThreadException, h
                   End Try
                   Assert.Null(err)
                   ' Each group's νo + n is held at 29, so each posterior degree of freedom is 29
                   ' - 1 = 28.
                   Assert.Equal(29D, f.NumericUpDown1.Value + f.NumericUpDown2.Value)
                   Assert.Equal(29D, f.NumericUpDown4.Value + f.NumericUpDown3.Value)
                   Assert.Equal("28", f.LabelJigojiyudo.Text)
                   Assert.Equal("28", f.LabelJigoshaku.Text)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub BoundFollowsUpperBarAndScale()
        UI.Run(Sub()
                   Dim f = Module1.F8
                   UI.Show(f)
                   f.yokoScaleBar.Value = 3
                   f.TrackBarJogen.Value = 100
                   UI.Pump()
                   ' sc = 0.08: axis end 20, bound 100・0.08 = 8 at x = 450 + 200.
                   Assert.Equal(650, f.PanelJogen.Left)
                   Assert.Equal("8", f.LabelJogen.Text)
                   Assert.Equal("8", f.Label201.Text)
                   Assert.Equal("8", f.Label203.Text)
                   ' The axis end is 250 steps times 0.08, which is 20, and the half mark is 10.
                   Assert.Equal("20", f.LabelSaidai.Text)
                   Assert.Equal("10", f.LabelHanbun.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' The language switch leaves the bound labels at the upper bar's value: scale 4 (sc = 0.2), bar
    ' at 5, bound 5・0.2 = 1 in Japanese and in English; the English posterior row says posterior.
    <Fact>
    Sub SwitchKeepsTheBoundLabels()
        UI.Run(Sub()
                   Dim f = Module1.F8
                   UI.Show(f)
                   f.Button5.PerformClick()
                   f.yokoScaleBar.Value = 4
                   f.TrackBarJogen.Value = 5
                   UI.Pump()
                   ' The first click turns the form to English and the second turns it back to
                   ' Japanese; the bounds must read 1 after both.
                   For k = 1 To 2
                       f.switch.PerformClick()
                       UI.Pump()
                       For Each l In {f.LabelJogen, f.Label201, f.Label203}
                           Assert.Equal("1", l.Text)
                       Next
                       If k = 1 Then Assert.StartsWith("⇒In posterior", f.Label58.Text)
                   Next
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub
End Class
