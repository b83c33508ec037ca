' Draws prior and posterior curves for two groups and reports the probability that each falls
' between two movable bounds. Nearly every control handler calls Refresh, which repaints the form
' and runs the Paint handler. That handler reads every control, fills the shared form-level arrays
' (preyY1/preyY2, yY1/yY2, X1/X2, Y1/Y2), and draws straight onto the form. It also rewrites the
' bar ranges and many labels. RadioButton2 combines the observed values with prior inputs, and
' RadioButton1 uses the observations alone. The reset button puts the controls back to defaults,
' and each value change there triggers another repaint.
Imports System.IO

Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Private Sub Form14_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The whole computation is rebuilt on every paint, so the curves and labels always reflect the
    ''' current control state. The curves are drawn on separate CreateGraphics surfaces rather than
    ''' e.Graphics.
    ''' </summary>
    Private Sub 周辺事後平均推測_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' NumericUpDown1 is the observed sample count n. It feeds the weighting, the degrees of
        ' freedom and the scale below.
        sampleSu = Convert.ToInt64(NumericUpDown1.Value) 'frmの変数に代入

        ' The mean bars hold tenths, so a bar value of 125 means 12.5. The sum-of-squares bars are
        ' used unscaled.
        kansokuheikin = kansokuheikinBar.Value / 10 'frmの変数に代入
        kansokuheikin2 = kansokuheikinBar2.Value / 10 'frmの変数に代入
        hehoWa = heihouwaBar.Value 'frmの変数に代入
        hehoWa2 = heihouwaBar2.Value 'frmの変数に代入

        zure = kansokuheikinBar.Value / 10 - kansokuheikinBar.Minimum
        ' The four mean bars follow the horizontal scroll. Their range in tenths is HS·10 ± 1000,
        ' which is HS ± 100 in real units. This matches the plotted window: with HS=30 the range
        ' is -700..1300, that is -70..130.
        kansokuheikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar1.Value * 10

        kansokuheikinBar2.Minimum = -1000 + HScrollBar1.Value * 10
        kansokuheikinBar2.Maximum = 1000 + HScrollBar1.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar1.Value * 10

        maeHeikinBar2.Minimum = -1000 + HScrollBar1.Value * 10
        maeHeikinBar2.Maximum = 1000 + HScrollBar1.Value * 10
        n = Convert.ToDouble(NumericUpDown1.Value)
        nn = Convert.ToDouble(NumericUpDown1.Value)
        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelheihouwa.Text = heihouwaBar.Value

        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        Labelheihouwa2.Text = heihouwaBar2.Value

        ' Four graphics surfaces and pens are used, one per curve. All of them are disposed at the
        ' end of the handler.
        Dim g1 As Graphics = CreateGraphics()
        Dim kariPen1 As Pen = New Pen(Color.Pink, 2)

        Dim g2 As Graphics = CreateGraphics()
        Dim kariPen2 As Pen = New Pen(Color.Red, 2)

        Dim g As Graphics = CreateGraphics()
        Dim kariPen0 As Pen = New Pen(Color.LightBlue, 2)

        Dim g0 As Graphics = CreateGraphics()
        Dim kariPen00 As Pen = New Pen(Color.Blue, 2)

        ' HS is the centre of the plotted x window. The labels show the window edges, HS-100 and
        ' HS+100.
        HS = HScrollBar1.Value

        Labelmid.Text = HS

        Labelright.Text = HS + 100

        Labelleft.Text = HS - 100

        ' A bound trackbar index k maps to x = 0.8k − 100 + HS. So index 0 is the left edge and
        ' index 250 is the right edge, the same grid the curves are sampled on.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        ' Reset to 1 so the divisors hold a defined value before this pass computes the curve
        ' peaks.
        maxY1 = 1
        maxY2 = 1

        ' Prior mode. The prior mean, prior sum of squares and prior count n0 are combined with
        ' the observations.
        If RadioButton2.Checked = True Then
            preheikin = maeHeikinBar.Value / 10
            preheikin2 = maeHeikinBar2.Value / 10
            maeshaku = maeshakuBar.Value
            maeshaku2 = maeshakuBar2.Value
            presamSu = Convert.ToInt64(NumericUpDown2.Value)
            ' Prior degrees of freedom are n0−2 and posterior degrees of freedom are n+n0−2. With
            ' the defaults n=n0=5 these are 3 and 8.
            prejiyuDo = presamSu - 2
            Dim atojiyuDo As Integer = sampleSu + presamSu - 2

            LabelatoJiyu1.Text = atojiyuDo
            LabelatoJiyu2.Text = atojiyuDo

            ' The posterior mean is the count-weighted average of the observed and prior means.
            ' For example, n=5, x̄=10, n0=5, μ0=0 gives (50+0)/10 = 5.
            heikin = (kansokuheikin * sampleSu + presamSu * preheikin) / (presamSu + sampleSu)
            heikin2 = (kansokuheikin2 * sampleSu + presamSu * preheikin2) / (presamSu + sampleSu)
            ' The posterior scale is (S0 + S + n0·n·(x̄−μ0)²/(n0+n)) / ((n0+n)(n0+n−4)). With
            ' S0=S=400, n=n0=5 and x̄−μ0=10, this is (400+400+250)/(10·6) = 17.5. The scale is
            ' positive only when n0+n > 4.
            ramuda1 = (maeshaku + hehoWa + (presamSu * sampleSu * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (presamSu + sampleSu)) / ((presamSu + sampleSu) * (presamSu + sampleSu - 4))
            ramuda2 = (maeshaku2 + hehoWa2 + (presamSu * sampleSu * (kansokuheikin2 - preheikin2) * (kansokuheikin2 - preheikin2)) / (presamSu + sampleSu)) / ((presamSu + sampleSu) * (presamSu + sampleSu - 4))
            LabelmaeHeikin.Text = maeHeikinBar.Value / 10
            LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10
            maeJ = presamSu + presamSu - 2

            LabelmJiyu1.Text = prejiyuDo

            LabelmJiyu2.Text = prejiyuDo
            Labelmaeshaku.Text = maeshakuBar.Value
            Labelmaeshaku2.Text = maeshakuBar2.Value

            LabelmaeKakushin.Text = maeHeikinBar.Value / 10
            LabelmaeKakushin12.Text = maeHeikinBar2.Value / 10
            LabelmaeKakushin2.Text = Math.Round(t(prejiyuDo) * (jizenmaeshaku) ^ 0.5, 4)


            LabelKakushin.Text = Math.Round(heikin, 4)
            LabelKakushin12.Text = Math.Round(heikin2, 4)

            ' The prior scale is S0/(n0(n0−4)). For example, 400/(5·1) = 80. It needs n0 > 4 to be
            ' positive, and n0 = 4 divides by zero.
            jizenmaeshaku = maeshaku / (presamSu * (presamSu - 4))
            jizenmaeshaku2 = maeshaku2 / (presamSu * (presamSu - 4))

            ' Each displayed half-width is t(df) times the square root of the matching scale. The
            ' prior uses prior df and the posterior uses posterior df.
            LabelmaeKakushin2.Text = Math.Round(t(prejiyuDo) * (jizenmaeshaku) ^ 0.5, 4)
            LabelmaeKakushin22.Text = Math.Round(t(prejiyuDo) * (jizenmaeshaku2) ^ 0.5, 4)
            LabelKakushin2.Text = Math.Round(t(atojiyuDo) * (ramuda1) ^ 0.5, 4)
            LabelKakushin22.Text = Math.Round(t(atojiyuDo) * (ramuda2) ^ 0.5, 4)


            ' Samples i = 0..250 inclusive, 251 points. Point i sits at x = 0.8i + HS − 100, and
            ' at pixel column 2i + 450, from 450 to 950.
            i = 0

            Do Until i > 250

                ' The x-dependent factor (1 + (x−μ)²/(df·scale))^(−(df+1)/2) equals 1 at x = μ. So
                ' the prefactor gmGM(df)/√(df·π·scale) is the curve's height at its centre.
                preyY1(i) = ((gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku) ^ 0.5)) * ((1 + ((0.8 * i + HS - 100 - preheikin) ^ 2) / (prejiyuDo * jizenmaeshaku)) ^ (-1 * ((prejiyuDo + 1) / 2))))
                ' This peak height is recomputed on every iteration but does not depend on i. It
                ' is used to scale all four curves together.
                premaxY1 = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku) ^ 0.5)

                preyY2(i) = ((gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku2) ^ 0.5)) * ((1 + ((0.8 * i + HS - 100 - preheikin2) ^ 2) / (prejiyuDo * jizenmaeshaku2)) ^ (-1 * ((prejiyuDo + 1) / 2))))
                premaxY2 = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku2) ^ 0.5)

                yY1(i) = ((gmGM(atojiyuDo) / ((atojiyuDo * Math.PI * ramuda1) ^ 0.5)) * ((1 + ((0.8 * i + HS - 100 - heikin) ^ 2) / (atojiyuDo * ramuda1)) ^ (-1 * ((atojiyuDo + 1) / 2))))
                maxY1 = gmGM(atojiyuDo) / ((atojiyuDo * Math.PI * ramuda1) ^ 0.5)

                yY2(i) = ((gmGM(atojiyuDo) / ((atojiyuDo * Math.PI * ramuda2) ^ 0.5)) * ((1 + ((0.8 * i + HS - 100 - heikin2) ^ 2) / (atojiyuDo * ramuda2)) ^ (-1 * ((atojiyuDo + 1) / 2))))
                maxY2 = gmGM(atojiyuDo) / ((atojiyuDo * Math.PI * ramuda2) ^ 0.5)

                ' Both groups share the same pixel x positions, so their curves overlay on one
                ' axis.
                X1(i) = 2 * i + 450
                X2(i) = 2 * i + 450

                ' Each of the four blocks divides by the tallest of the four peaks, so the highest
                ' curve reaches 250 px and the others keep their relative heights. When peaks tie,
                ' several blocks run, but they give the same result because the divisor is equal.
                If premaxY1 >= premaxY2 And premaxY1 >= maxY1 And premaxY1 >= maxY2 Then
                    preY1(i) = CInt((preyY1(i) / premaxY1) * 250) + 50
                    ' Screen y grows downward. Height h maps to 350 − (h/peak·250 + 50): the peak
                    ' lands at pixel 50 and zero lands at pixel 300.
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt((preyY2(i) / premaxY1) * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt((yY1(i) / premaxY1) * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt((yY2(i) / premaxY1) * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If
                If premaxY2 >= premaxY1 And premaxY2 >= maxY1 And premaxY2 >= maxY2 Then
                    preY1(i) = CInt((preyY1(i) / premaxY2) * 250) + 50
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt((preyY2(i) / premaxY2) * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt((yY1(i) / premaxY2) * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt((yY2(i) / premaxY2) * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If
                If maxY1 >= premaxY1 And maxY1 >= premaxY2 And maxY1 >= maxY2 Then
                    preY1(i) = CInt((preyY1(i) / maxY1) * 250) + 50
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt((preyY2(i) / maxY1) * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt((yY1(i) / maxY1) * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt((yY2(i) / maxY1) * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If

                If maxY2 >= premaxY1 And maxY2 >= premaxY2 And maxY2 >= maxY1 Then
                    preY1(i) = CInt((preyY1(i) / maxY2) * 250) + 50
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt((preyY2(i) / maxY2) * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt((yY1(i) / maxY2) * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt((yY2(i) / maxY2) * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If

                ' Each sample is plotted as a zero-length line, a single dot. The loop below then
                ' joins neighbours into a polyline.
                g1.DrawLine(kariPen1, X1(i), preY1(i), X1(i), preY1(i))
                g.DrawLine(kariPen0, X2(i), preY2(i), X2(i), preY2(i))


                i += 1
            Loop

            ' ii stops at 249 because each segment reads point ii+1. The last segment ends at
            ' sample 250.
            ii = 0
            Do Until ii > 249
                g1.DrawLine(kariPen1, X1(ii), preY1(ii), X1(ii + 1), preY1(ii + 1))
                g.DrawLine(kariPen0, X2(ii), preY2(ii), X2(ii + 1), preY2(ii + 1))
                ii += 1
            Loop
            jigoMenseki = 0
            jizenMenseki = 0
            jigoMenseki2 = 0
            jizenMenseki2 = 0

            ' Trapezoid rule over the samples between the two bound indices, each strip 0.8 wide.
            ' Kagen=0 and Jogen=250 cover the whole window, and equal bounds give 0. The trackbar
            ' values are used directly as indices into the 0..250 arrays filled above.
            For menseki = TrackBarKagen.Value To TrackBarJogen.Value - 1

                jigoMenseki = jigoMenseki + 0.8 * (yY1(menseki) * 0.5 + yY1(menseki + 1) * 0.5)
                jizenMenseki = jizenMenseki + 0.8 * (preyY1(menseki) * 0.5 + preyY1(menseki + 1) * 0.5)
                jigoMenseki2 = jigoMenseki2 + 0.8 * (yY2(menseki) * 0.5 + yY2(menseki + 1) * 0.5)
                jizenMenseki2 = jizenMenseki2 + 0.8 * (preyY2(menseki) * 0.5 + preyY2(menseki + 1) * 0.5)

            Next menseki
            ' Only the posterior sums are capped, because the strip sum over a narrow, tall curve
            ' can come out above 1.
            If jigoMenseki > 1 Then
                jigoMenseki = 1
            End If

            If jigoMenseki2 > 1 Then
                jigoMenseki2 = 1
            End If

            postValue.Text = Math.Round(jigoMenseki, 4)
            postValue2.Text = Math.Round(jigoMenseki2, 4)
            proValue.Text = Math.Round(jizenMenseki, 4)
            proValue2.Text = Math.Round(jizenMenseki2, 4)

        End If


        ' No-prior mode. The posterior is built from the observations alone, and the prior outputs
        ' are shown as asterisks.
        If RadioButton1.Checked = True Then

            ' With n0 = 0 the weighted mean reduces to x̄. With n = 0 it becomes 0/0.
            presamSu = 0
            heikin = (kansokuheikin * sampleSu + presamSu * preheikin) / (presamSu + sampleSu)
            heikin2 = (kansokuheikin2 * sampleSu + presamSu * preheikin2) / (presamSu + sampleSu)

            ' Degrees of freedom are n−2, so the default n=5 gives 3.
            jiyuDo = sampleSu - 2

            LabelatoJiyu1.Text = jiyuDo
            LabelatoJiyu2.Text = jiyuDo


            ' The scale is S/(n(n−4)). For example, 400/(5·1) = 80, giving a half-width of
            ' t(3)·√80 ≈ t(3)·8.94. It needs n > 4.
            ramuda1 = hehoWa / (sampleSu * (sampleSu - 4))
            ramuda2 = hehoWa2 / (sampleSu * (sampleSu - 4))

            LabelmaeHeikin.Text = "****"
            LabelmaeHeikin2.Text = "****"
            Labelmaeshaku.Text = "***"
            Labelmaeshaku2.Text = "***"
            LabelmJiyu1.Text = "***"
            LabelmJiyu2.Text = "***"

            LabelmaeKakushin.Text = "***"

            LabelmaeKakushin12.Text = "***"

            LabelKakushin.Text = Math.Round(kansokuheikinBar.Value / 10, 4)
            LabelKakushin12.Text = Math.Round(kansokuheikinBar2.Value / 10, 4)

            LabelmaeKakushin2.Text = "***"
            LabelmaeKakushin22.Text = "***"
            LabelKakushin2.Text = Math.Round(t(jiyuDo) * (ramuda1) ^ 0.5, 4)
            LabelKakushin22.Text = Math.Round(t(jiyuDo) * (ramuda2) ^ 0.5, 4)
            i = 0
            Do Until i > 250
                ' Prior samples are zeroed so the prior probabilities and stale prior curves do
                ' not carry over from prior mode. Prior curves are not drawn in this branch.
                preyY1(i) = 0
                preyY2(i) = 0

                yY1(i) = ((gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuda1) ^ 0.5)) * ((1 + ((0.8 * i + HS - 100 - heikin) ^ 2) / (jiyuDo * ramuda1)) ^ (-1 * ((jiyuDo + 1) / 2))))
                maxY1 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuda1) ^ 0.5)

                yY2(i) = ((gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuda2) ^ 0.5)) * ((1 + ((0.8 * i + HS - 100 - heikin2) ^ 2) / (jiyuDo * ramuda2)) ^ (-1 * ((jiyuDo + 1) / 2))))
                maxY2 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuda2) ^ 0.5)

                X1(i) = 2 * i + 450
                X2(i) = 2 * i + 450

                ' Only two peaks compete here. A tie goes to the Else branch, which gives the same
                ' scaling.
                If maxY1 > maxY2 Then
                    Y1(i) = CInt((yY1(i) / maxY1) * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt((yY2(i) / maxY1) * 250) + 50
                    Y2(i) = 350 - Y2(i)
                Else
                    Y1(i) = CInt((yY1(i) / maxY2) * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt((yY2(i) / maxY2) * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If
                i += 1
            Loop

            jigoMenseki = 0
            jigoMenseki2 = 0

            For menseki = TrackBarKagen.Value To TrackBarJogen.Value - 1

                jigoMenseki = jigoMenseki + 0.8 * (yY1(menseki) * 0.5 + yY1(menseki + 1) * 0.5)
                jigoMenseki2 = jigoMenseki2 + 0.8 * (yY2(menseki) * 0.5 + yY2(menseki + 1) * 0.5)

            Next menseki
            If jigoMenseki > 1 Then
                jigoMenseki = 1
            End If

            If jigoMenseki2 > 1 Then
                jigoMenseki2 = 1
            End If

            postValue.Text = Math.Round(jigoMenseki, 4)
            postValue2.Text = Math.Round(jigoMenseki2, 4)
            proValue.Text = "***"
            proValue2.Text = "***"

        End If


        ' The posterior curves are drawn in both modes. If neither radio button is checked, the
        ' arrays still hold the previous pass's values and those are redrawn.
        i = 0

        Do Until i > 250

            g2.DrawLine(kariPen2, X1(i), Y1(i), X1(i), Y1(i))
            g0.DrawLine(kariPen00, X2(i), Y2(i), X2(i), Y2(i))
            i += 1
        Loop

        ii = 0
        Do Until ii > 249
            g2.DrawLine(kariPen2, X1(ii), Y1(ii), X1(ii + 1), Y1(ii + 1))
            g0.DrawLine(kariPen00, X2(ii), Y2(ii), X2(ii + 1), Y2(ii + 1))
            ii += 1
        Loop

        ' The pens and graphics objects are created on every paint, so they are released here to
        ' avoid piling up GDI handles across repaints.
        kariPen1.Dispose()
        kariPen2.Dispose()
        kariPen0.Dispose()
        kariPen00.Dispose()
        g1.Dispose()
        g2.Dispose()
        g.Dispose()
        g0.Dispose()


        ' These bound labels reuse the index-to-x mapping, so every interval label agrees with the
        ' marker panels and the integration range.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelmaeHanniU1.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelmaeHanniL1.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelmaeHanniU2.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelmaeHanniL2.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        LabelHanniU1.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelHanniL1.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelHanniU2.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        LabelHanniL2.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
    End Sub

    Private Sub maebunsanBar_ValueChanged(sender As Object, e As EventArgs)

        Refresh()

    End Sub

    ''' <summary>
    ''' Like the other ValueChanged handlers, this one calls Refresh. Refresh invalidates the form
    ''' and repaints it immediately, so the Paint handler recomputes everything from the new value.
    ''' </summary>
    Private Sub maeshakuBar_ValueChanged(sender As Object, e As EventArgs) Handles maeshakuBar.ValueChanged
        Refresh()

    End Sub

    Private Sub kansokuheikinBar_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar.ValueChanged
        Refresh()

    End Sub

    Private Sub heihouwaBar_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar.ValueChanged
        Refresh()

    End Sub
    ''' <summary>
    ''' Triggers one more repaint while the form is closing.
    ''' </summary>
    Private Sub Form14_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Refresh()
    End Sub

    ''' <summary>
    ''' The manual is opened with Process.Start on its path. If the file is absent, a message says
    ''' the program may be installed incorrectly or the file deleted.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' The manual is looked up in the program's folder.
        If File.Exists(ManualPath) Then
            System.Diagnostics.Process.Start(ManualPath)
        Else
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")

        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Close()


    End Sub

    ''' <summary>
    ''' The version dialog is modal, so this form waits until it is closed.
    ''' </summary>
    Private Sub ButtonVer_Click(sender As Object, e As EventArgs) Handles ButtonVer.Click


        versionD.ShowDialog()

    End Sub

    ''' <summary>
    ''' The notice says curve heights are scaled to fit and results are rounded. It says
    ''' probabilities come from Newton–Cotes integration and can differ for some curve shapes, and
    ''' it warns about screen flicker.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", vbExclamation)

    End Sub

    Private Sub Label38_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The marker panels use x = 2·index + 450, the same column mapping as the curve samples, so
    ''' each marker sits exactly over its bound sample.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarJogen.ValueChanged

        Refresh()
        ' Both panels are repositioned, because a Scroll handler may have moved the other trackbar
        ' as well.
        PanelKagen.Location = New Point(TrackBarKagen.Value * 2 + 450, 50)
        PanelJogen.Location = New Point(TrackBarJogen.Value * 2 + 450, 50)
    End Sub

    Private Sub TrackBarKagen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarKagen.ValueChanged
        Refresh()
        PanelJogen.Location = New Point(TrackBarJogen.Value * 2 + 450, 50)
        PanelKagen.Location = New Point(TrackBarKagen.Value * 2 + 450, 50)
    End Sub

    Private Sub TrackBarJogen_Scroll(sender As Object, e As EventArgs) Handles TrackBarJogen.Scroll

        ' Keeps the lower bound from passing the upper one. Dragging the upper bound to or below
        ' the lower bound pulls the lower bound along. Scroll fires only for user moves, not for
        ' Value set in code.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If

    End Sub

    Private Sub TrackBarKagen_Scroll(sender As Object, e As EventArgs) Handles TrackBarKagen.Scroll
        ' The mirror of the rule above: pushing the lower bound to or past the upper bound moves
        ' the upper bound with it.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If

    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar2.ValueChanged

        Refresh()

    End Sub

    Private Sub heihouwaBar2_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar2.ValueChanged

        Refresh()

    End Sub

    Private Sub maeHeikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar2.ValueChanged

        Refresh()

    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged

        Refresh()

    End Sub

    Private Sub maejiyuudoUpDown_ValueChanged(sender As Object, e As EventArgs)

        Refresh()

    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged

        Refresh()

    End Sub

    Private Sub maeHeikinBar_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar.ValueChanged

        Refresh()

    End Sub

    Private Sub maeshakuBar2_ValueChanged(sender As Object, e As EventArgs) Handles maeshakuBar2.ValueChanged

        Refresh()

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

        'sender は，イベントを発生させたコントロール
        Refresh()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        'sender は，イベントを発生させたコントロール
        Refresh()
    End Sub

    ''' <summary>
    ''' Click and CheckedChanged both repaint, so a click that changes the selection redraws twice.
    ''' </summary>
    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        Refresh()
    End Sub

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        Refresh()
    End Sub

    ''' <summary>
    ''' The scroll position sets the window centre HS. The repaint then shifts the bar ranges and
    ''' the axis labels.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        Refresh()
    End Sub

    ''' <summary>
    ''' Every Value assignment below raises its ValueChanged handler and a synchronous repaint. So
    ''' the label texts set here are interim and get rewritten from the control values.
    ''' </summary>
    Private Sub ButtonReSet_Click(sender As Object, e As EventArgs) Handles ButtonReSet.Click
        Refresh()
        RadioButton1.Checked = True
        HScrollBar1.Value = 0


        LabelmaeHeikin.Text = "****"

        LabelmaeHeikin2.Text = "****"
        Labelmaeshaku.Text = "***"

        Labelmaeshaku2.Text = "***"

        Labelkansokuheikin.Text = 0

        Labelkansokuheikin2.Text = 0

        Labelheihouwa.Text = 400

        Labelheihouwa2.Text = 400

        LabelKagen.Text = -100


        LabelJogen.Text = 100


        LabelmaeKakushin.Text = "***"

        LabelmaeKakushin2.Text = "***"
        LabelmaeKakushin12.Text = "***"

        LabelmaeKakushin22.Text = "***"

        ' Ranges go back to -1000..1000 in tenths before the values are set, because assigning a
        ' TrackBar value outside Minimum..Maximum throws.
        maeHeikinBar.Minimum = -1000

        maeHeikinBar.Maximum = +1000

        maeHeikinBar2.Minimum = -1000

        maeHeikinBar2.Maximum = +1000
        kansokuheikinBar.Minimum = -1000

        kansokuheikinBar.Maximum = +1000

        kansokuheikinBar2.Minimum = -1000

        kansokuheikinBar2.Maximum = +1000

        ' Minimum + 1000 is 0 once the range is reset, centring both means at 0.
        maeHeikinBar.Value = maeHeikinBar.Minimum + 1000

        maeHeikinBar2.Value = maeHeikinBar2.Minimum + 1000
        maeshakuBar.Value = 400
        maeshakuBar2.Value = 400
        heihouwaBar.Value = 400
        heihouwaBar2.Value = 400
        kansokuheikinBar.Value = kansokuheikinBar.Minimum + 1000

        kansokuheikinBar2.Value = kansokuheikinBar2.Minimum + 1000
        ' Upper bound 250 and lower bound 0 select the full window, x = −100..100 with HS = 0.
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0


        ' The default counts of 5 give degrees of freedom 3 and a scale denominator n(n−4) = 5,
        ' the smallest count that keeps the scale positive.
        NumericUpDown2.Value = 5

        NumericUpDown1.Value = 5

    End Sub

End Class
