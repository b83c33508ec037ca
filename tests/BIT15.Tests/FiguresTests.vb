''' <summary>
''' Figures the forms print, checked against the formula each form displays or a hand calculation.
''' </summary>
Public Class FiguresTests
    ' Form3 shows the pivot (μ - x̄)/((λ/ν)/n)^(1/2) ~ t(ν). No prior, n = 5, S = 100: the scale is
    ' ((100/4)/5)^(1/2) = 2.236, the half-width t(4)·2.236 = 6.2083, and -6.4..6.4 holds about 0.96.
    ' A prior with n0 = 5, λ0 = 100 has the same pivot scale.
    <Fact>
    Sub Form3IntervalAndProbabilityFollowThePivot()
        UI.Run(Sub()
                   Dim f = Module1.F3
                   UI.Show(f)
                   UI.Pump()
                   f.Button15.PerformClick()
                   f.NumericUpDown1.Value = 5
                   f.TrackBarJogen.Value = 133
                   f.TrackBarKagen.Value = 117
                   UI.Pump()
                   Assert.Equal(6.2083, CDbl(f.LabelKakushin2.Text), 3)
                   Assert.InRange(CDbl(f.Labelpost.Text), 0.95, 0.97)
                   f.NumericUpDown3.Value = 5
                   f.RadioButton2.Checked = True
                   UI.Pump()
                   Assert.InRange(CDbl(f.probValue.Text), 0.95, 0.97)
                   f.Hide()
               End Sub)
    End Sub

    ' Form6 at its defaults: ν = 2, λ = 200, n1 = 1, so the scale is ((200/2)/1)^(1/2) = 10 and the
    ' half-width t(2)·10 = 43.03; the prior's ν0 = 2, λ0 = 100, n0 = 1 give t(2)·√50 = 30.42.
    ' Each range covering its interval holds about 0.95.
    <Fact>
    Sub Form6IntervalAndProbabilityFollowThePivot()
        UI.Run(Sub()
                   Dim f = Module1.F6
                   UI.Show(f)
                   UI.Pump()
                   f.Button1.PerformClick()
                   f.TrackBarJogen.Value = 179
                   f.TrackBarKagen.Value = 71
                   Assert.Equal(43.0266, CDbl(f.LabelKakushin2.Text), 3)
                   Assert.InRange(CDbl(f.Labelpost.Text), 0.94, 0.96)
                   f.RadioButton2.Checked = True
                   f.TrackBarKagen.Value = 87
                   f.TrackBarJogen.Value = 163
                   Assert.Equal(30.42, CDbl(f.LabelmaeKakushin2.Text), 2)
                   Assert.InRange(CDbl(f.probValue.Text), 0.94, 0.96)
                   f.Hide()
               End Sub)
    End Sub

    ' Form6 at its defaults: the range -100..100 holds 0.9902 of the posterior t (pixel sum); one
    ' step of the lower bar leaves 0.9901. The bound handlers leave Paint's sums as they are, with
    ' no repaint after them, also when 初期表示 puts the bar back.
    <Fact>
    Sub Form6RangeBarsKeepThePaintedProbability()
        UI.Run(Sub()
                   Dim f = Module1.F6
                   UI.Show(f)
                   f.Button1.PerformClick()
                   UI.Pump()
                   f.TrackBarKagen.Value = 1
                   UI.Pump()
                   Assert.Equal("0.9901", f.Labelpost.Text)
                   f.Button1.PerformClick()
                   UI.Pump()
                   Assert.Equal("0.9902", f.Labelpost.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' Form17, no prior, 50 per observation in each group (S = (n - 1)·50): n = 3 a group gives
    ' (200/(6 - 5))·(6/9) = 133.3 and t(3)·√133.3 = 36.75; n = 25 gives (2400/45)·(50/625) = 4.27
    ' and t(47)·√4.27 = 4.16. The half-width shrinks as the variance of a difference of means does.
    <Fact>
    Sub Form17HalfWidthShrinksWithTheCounts()
        UI.Run(Sub()
                   Dim f = Module1.F17
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   UI.Pump()
                   Assert.InRange(CDbl(f.LabelKakushin2.Text), 36.7, 36.8)
                   f.NumericUpDown1.Value = 25
                   f.NumericUpDown2.Value = 25
                   f.heihouwaBar1x.Value = 1200
                   f.heihouwaBar2x.Value = 1200
                   UI.Pump()
                   Assert.InRange(CDbl(f.LabelKakushin2.Text), 4.1, 4.2)
                   ' Priors of 3 a group with λ0 = 100 each: (200/(6 - 5))·(6/9) again for the prior,
                   ' and (2600/51)·(56/(28·28)) = 3.64, t(53)·√3.64 = 3.83 for the posterior.
                   f.RadioButton2.Checked = True
                   UI.Pump()
                   Assert.InRange(CDbl(f.LabelmaeKakushin2.Text), 36.7, 36.8)
                   Assert.InRange(CDbl(f.LabelKakushin2.Text), 3.78, 3.88)
                   f.Hide()
               End Sub)
    End Sub

    ' Formln1 at its defaults (n = 5, z = 1, s² = 1): the range 0 to 500 holds all but the far
    ' tail, so its probability is near 1. The density at i is (4 + 5(ln i - 1)²)^(-5/2)/i up to a
    ' constant, so bins 1 and 2 hold 0.004115 + 0.011831 of the 10000-bin sum 0.037052: 0.4304.
    <Fact>
    Sub Formln1RangeProbability()
        UI.Run(Sub()
                   Dim f = Module1.Fln1
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   UI.Pump()
                   Assert.InRange(CDbl(f.LabelPost.Text), 0.999, 1)
                   f.TrackBarJogen.Value = 2
                   UI.Pump()
                   Assert.Equal("0.4304", f.LabelPost.Text)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' A count typed (not spun) past the cap: the partner box gives way before the repaint, whose
    ' gamma table is indexed by the summed counts. Form10 caps n1 + n01 at 19, Form11 at 18; the
    ' other groups sit at their caps. A Paint error goes to Application.ThreadException.
    <Fact>
    Sub Form10TypedCountPastTheCapDraws()
        UI.Run(Sub()
                   Dim thrown As Exception = Nothing
                   Dim h As Threading.ThreadExceptionEventHandler = Sub(o, ev) thrown = ev.Exception
                   AddHandler Application.ThreadException, h
                   Dim f = Module1.F10
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.RadioButton2.Checked = True
                   f.NumericUpDown2.Value = 18
                   f.NumericUpDown3.Value = 18
                   f.NumericUpDown1.Value = 17
                   f.NumericUpDown01.Value = 17
                   UI.Pump()
                   RemoveHandler Application.ThreadException, h
                   Assert.Null(thrown)
                   Assert.Equal(19D, f.NumericUpDown1.Value + f.NumericUpDown01.Value)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub Form11TypedCountPastTheCapDraws()
        UI.Run(Sub()
                   Dim thrown As Exception = Nothing
                   Dim h As Threading.ThreadExceptionEventHandler = Sub(o, ev) thrown = ev.Exception
                   AddHandler Application.ThreadException, h
                   Dim f = Module1.F11
                   UI.Show(f)
                   UI.Pump()
                   f.Button5.PerformClick()
                   f.RadioButton2.Checked = True
                   f.NumericUpDown2.Value = 17
                   f.NumericUpDown3.Value = 17
                   f.NumericUpDown1.Value = 16
                   f.NumericUpDown01.Value = 16
                   UI.Pump()
                   RemoveHandler Application.ThreadException, h
                   Assert.Null(thrown)
                   Assert.Equal(18D, f.NumericUpDown1.Value + f.NumericUpDown01.Value)
                   f.Button5.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form22: after a scale change both bound labels read the bar times the new step (125 · 4 =
    ' 500), and a reset from the defaults leaves them at its bar's 0.
    <Fact>
    Sub Form22BoundLabelsFollowScaleAndReset()
        UI.Run(Sub()
                   Dim f = Module1.F22
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.TrackBarJogen.Value = 125
                   f.yokoScaleBar.Value = 7
                   UI.Pump()
                   Assert.Equal("500", f.LabelJogen.Text)
                   Assert.Equal("500", f.Label201.Text)
                   f.ButtonReSet.PerformClick()
                   f.ButtonReSet.PerformClick()
                   Assert.Equal("0", f.LabelJogen.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' Form15: after a scale change the posterior rows' bounds read the bar times the new step (133 ·
    ' 0.04 = 5.32), as LabelJogen does.
    <Fact>
    Sub Form15BoundLabelsFollowScale()
        UI.Run(Sub()
                   Dim f = Module1.F15
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.TrackBarJogen.Value = 133
                   f.yokoScaleBar.Value = 2
                   UI.Pump()
                   Assert.Equal("5.32", f.Label201.Text)
                   Assert.Equal("5.32", f.Label203.Text)
                   f.ButtonReSet.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form21: a reset from the defaults leaves the upper range label at the bar's 100.
    <Fact>
    Sub Form21ResetUpperRangeLabel()
        UI.Run(Sub()
                   Dim f = Module1.F21
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.ButtonReSet.PerformClick()
                   UI.Pump()
                   Assert.Equal("100", f.LabelHanniU1.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' Form17: after the axis is shifted to 50, a reset brings the axis and bounds back to 0 ± 100.
    <Fact>
    Sub Form17ResetBringsTheAxisBack()
        UI.Run(Sub()
                   Dim f = Module1.F17
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.HScrollBar1.Value = 50
                   f.Refresh()
                   Assert.Equal("50", f.Labelmid.Text)
                   f.ButtonReSet.PerformClick()
                   UI.Pump()
                   Assert.Equal("0", f.Labelmid.Text)
                   Assert.Equal("100", f.LabelHanniU1.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' Form21, mode a, n = 20: with ȳ moved to 20 the curve is drawn in view, so the slider's
    ' handler keeps the "shift the axis" notice hidden; with ȳ at 300 the curve lies far off the
    ' axis and the notice shows. Read straight after the move, as the handler leaves it.
    <Fact>
    Sub Form21NoticeFollowsTheDrawnCurve()
        UI.Run(Sub()
                   Dim f = Module1.F21
                   UI.Show(f)
                   UI.Pump()
                   f.ButtonReSet.PerformClick()
                   f.NumericUpDown1.Value = 20
                   f.kansokuheikinBar2.Value = 20
                   Assert.False(f.LabelAt.Visible)
                   f.kansokuheikinBar2.Value = 300
                   Assert.True(f.LabelAt.Visible)
                   f.ButtonReSet.PerformClick()
                   ' Mode c, n = 3, S = 2: the view 0.5..2.5 holds the flank at 0.38 of a 0.82 peak, drawn
                   ' 116 px high, so choosing the mode hides the notice that the old axis showed.
                   f.HScrollBar1.Value = 150
                   f.keisanBar1.Value = 2
                   Assert.True(f.LabelAt.Visible)
                   f.RadioButton3.PerformClick()
                   Assert.False(f.LabelAt.Visible)
                   f.ButtonReSet.PerformClick()
                   f.Hide()
               End Sub)
    End Sub
End Class
