Public Class Form10Form15Formln2Tests
    ' Form10 with its defaults (no prior, three groups of 2, sums of squares 10, axis 0..5): the
    ' posterior is inverse chi-square with ν = 3 and λ = 30. Moving the upper limit to the axis end
    ' (5) gives the form's rectangle sum over 250 steps, 0.1122 by hand (the exact P(σ² ≤ 5) is
    ' Q(1.5, 3) = 0.1116).
    <Fact>
    Sub Form10OpensAndUpperLimitGivesPosteriorProbability()
        UI.Run(Sub()
                   Dim f = Module1.F10
                   UI.Show(f)
                   f.Button5.PerformClick()
                   UI.Pump()
                   Assert.True(f.TrackBarJogen.Visible)
                   Assert.Equal("30", f.LabelJigoshaku.Text)
                   f.TrackBarJogen.Value = 250
                   UI.Pump()
                   Assert.Equal("0.1122", f.LabelPost.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' Form15 with its defaults (no prior, n = 3, sums of squares 1, axis 0..1): σ22² is inverse
    ' chi-square with ν = 1 and λ = 1. The upper limit at the axis end (1) gives 0.3178 by hand
    ' (exact P = erfc(√0.5) = 0.3173).
    <Fact>
    Sub Form15OpensAndUpperLimitGivesPosteriorProbability()
        UI.Run(Sub()
                   Dim f = Module1.F15
                   UI.Show(f)
                   f.ButtonReSet.PerformClick()
                   UI.Pump()
                   Assert.True(f.TrackBarJogen.Visible)
                   f.TrackBarJogen.Value = 250
                   UI.Pump()
                   Assert.Equal("0.3178", f.LabelPost.Text)
                   ' σ11² has the same posterior, and its row stays shown without a prior.
                   Assert.Equal("0.3178", f.probValue.Text)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub Form15SwitchGivesEnglishThenJapanese()
        UI.Run(Sub()
                   Dim f = Module1.F15
                   UI.Show(f)
                   f.switch.PerformClick()
                   Assert.Equal("Select one of the following", f.Label15.Text)
                   Assert.Equal("JPN/EN", f.switch.Text)
                   f.switch.PerformClick()
                   Assert.Equal("以下の2つのうちいずれかを選択してください", f.Label15.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' n = 8, z = 1, sample variance 1.72: the share of the posterior over 1..10000 that lies in
    ' 0..500 is 0.9923 by hand (the same sum with exact K_4 gives 0.9923 too).
    <Fact>
    Sub Formln2OpensAndWideRangeProbabilityIsNearOne()
        UI.Run(Sub()
                   Dim f = Module1.Fln2
                   UI.Show(f)
                   f.Button5.PerformClick()
                   UI.Pump()
                   Assert.True(f.TrackBarJogen.Visible)
                   Assert.Equal("0.914", f.LabelPost.Text)
                   f.NumericUpDown100.Value = 8
                   UI.Pump()
                   Assert.Equal("0.9923", f.LabelPost.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' n = 7, z = 4, sample variance 1.72: the posterior i^(5/2) a^(-7/4) K_{7/2}(√a) has its mode at
    ' i = 84.5 (found by hand), so the red curve's top lies at x = 450 + 84.5 in the plot frame.
    <Fact>
    Sub Formln2CurvePeakSitsAtPosteriorMode()
        UI.Run(Sub()
                   Dim f = Module1.Fln2
                   UI.Show(f)
                   f.Button5.PerformClick()
                   f.NumericUpDown100.Value = 7
                   f.TrackBar2.Value = 400
                   UI.ShowAtOrigin(f)
                   f.Refresh()
                   Dim top As Integer = Integer.MaxValue
                   Dim cols As New List(Of Integer)
                   Using bmp As New Bitmap(501, 251)
                       Using g = Graphics.FromImage(bmp)
                           g.CopyFromScreen(f.PointToScreen(New Point(450, 50)), Point.Empty, bmp.Size)
                       End Using
                       For y = 0 To 250
                           For x = 0 To 500
                               Dim c = bmp.GetPixel(x, y)
                               If c.R = 255 AndAlso c.G = 0 AndAlso c.B = 0 Then
                                   If y < top Then top = y : cols.Clear()
                                   If y = top Then cols.Add(x)
                               End If
                           Next
                       Next
                   End Using
                   f.Hide()
                   Assert.NotEmpty(cols)
                   Assert.InRange(cols.Average(), 84.5 - 3, 84.5 + 3)
               End Sub)
    End Sub
End Class
