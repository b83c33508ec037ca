' Plots inverse chi-square curves for the two diagonal variances of a bivariate normal population,
' with or without a natural conjugate prior, estimates the probability under each curve up to a
' chosen limit, and switches the form between Japanese and English captions. Each input control's
' ValueChanged handler calls Refresh. The curves and probabilities are therefore recomputed only
' in the Paint handler, which reads the controls, fills the shared point arrays and draws onto the
' form. sc and sci are not locals: Paint and the scroll handlers both rewrite them from
' yokoScaleBar. Printing copies the form's pixels into memoryImage, which the PrintPage handler
' then scales onto the page.
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Recomputes everything on every repaint. It reads the bars, derives ν and λ for each curve,
    ''' samples the curves at 250 points, scales them to one common peak, sums rectangles up to
    ''' TrackBarJogen for the probabilities, and draws. It draws through CreateGraphics, not
    ''' e.Graphics, so the lines stay on screen only until the next repaint erases them, and each
    ''' handler's Refresh runs this method again. Pink and light blue mark the prior curves and red
    ''' and blue the posterior ones, matching the colour captions set in switch_Click.
    ''' </summary>
    Private Sub 分散推測_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Four Graphics objects over the same form, one for each pen; all four draw onto one
        ' surface.
        Dim chara1 As System.Drawing.Graphics
        chara1 = Me.CreateGraphics()
        Dim pen1 As New Pen(Color.Pink, 2)
        Dim chara2 As System.Drawing.Graphics
        chara2 = Me.CreateGraphics()
        Dim pen2 As New Pen(Color.Red, 2)
        Dim chara3 As System.Drawing.Graphics
        chara3 = Me.CreateGraphics()
        Dim pen3 As New Pen(Color.LightBlue, 2)
        Dim chara4 As System.Drawing.Graphics
        chara4 = Me.CreateGraphics()
        Dim pen4 As New Pen(Color.Blue, 2)
        ' The four mean bars share one window 2000 steps wide, and HScrollBar2 shifts it by 10
        ' steps per scroll unit. With HScrollBar2 at 5 the range is -950 to 1050, which becomes
        ' -95.0 to 105.0 after the division by 10 below.
        kansokuheikinBar.Minimum = (-1000) + HScrollBar2.Value * 10
        kansokuheikinBar.Maximum = 1000 + (HScrollBar2.Value * 10)
        kansokuheikinBar2.Minimum = (-1000) + HScrollBar2.Value * 10
        kansokuheikinBar2.Maximum = 1000 + (HScrollBar2.Value * 10)
        maeHeikinBar.Minimum = (-1000) + HScrollBar2.Value * 10
        maeHeikinBar.Maximum = 1000 + (HScrollBar2.Value * 10)
        maeHeikinBar2.Minimum = (-1000) + HScrollBar2.Value * 10
        maeHeikinBar2.Maximum = 1000 + (HScrollBar2.Value * 10)
        ' The sums of squares and the prior λ bars are shown unscaled, unlike the mean bars.
        Labelhehowa.Text = heihouwaBar.Value
        Labelhehowa2.Text = heihouwaBar2.Value
        Labelmaeshak.Text = maeshakuBar.Value
        Labelmaeshak2.Text = maeshakuBar2.Value
        ' The mean bars work in tenths: a bar value of 25 becomes a mean of 2.5.
        kansokuheikin = kansokuheikinBar.Value / 10
        kansokuheikin2 = kansokuheikinBar2.Value / 10
        preheikin = maeHeikinBar.Value / 10
        preheikin2 = maeHeikinBar2.Value / 10
        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        LabelmaeHeikin.Text = maeHeikinBar.Value / 10
        LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10
        ' yokoScaleBar picks one of eight horizontal scales. Sample i (1 to 250) is evaluated at
        ' the variance sc*i. An index outside 0 to 7 leaves sc as it was.
        sci = yokoScaleBar.Value
        If sci = 0 Then
            sc = 0.004
        End If
        If sci = 1 Then
            sc = 0.02
        End If
        If sci = 2 Then
            sc = 0.04
        End If
        If sci = 3 Then
            sc = 0.08
        End If
        If sci = 4 Then
            sc = 0.2
        End If
        If sci = 5 Then
            sc = 0.4
        End If
        If sci = 6 Then
            sc = 2.0
        End If
        If sci = 7 Then
            sc = 4.0
        End If
        ' The axis labels show the variance at the right end (sample 250) and at the middle
        ' (sample 125). At sci 3, sc is 0.08, so they read 20 and 10.
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125
        ' With no prior, the posterior has ν = NumericUpDown2 - 2 and λ equal to the observed sum
        ' of squared deviations, and the prior labels are masked with "***". With NumericUpDown2
        ' at 3 and heihouwaBar at 1, the curve has ν = 1 and λ = 1.
        If RadioButton1.Checked = True Then
            ' Convert.ToInt64 on the Decimal yields a whole-number ν.
            jiyuDo = Convert.ToInt64(NumericUpDown2.Value - 2)
            hehoWa = heihouwaBar.Value
            hehoWa2 = heihouwaBar2.Value
            n = Convert.ToInt32(NumericUpDown2.Value)
            shakudo = hehoWa
            shakudo2 = hehoWa2
            LabeljizenJiyu1.Text = "***"
            LabeljizenJiyu2.Text = "***"
            LabeljizenShaku1.Text = "***"
            LabeljizenShaku2.Text = "***"
            LabelJigoshaku1.Text = heihouwaBar.Value
            LabelJigoshaku2.Text = heihouwaBar2.Value
            Labelmaeshak.Text = "***"
            Labelmaeshak2.Text = "***"
            LabelmaeHeikin.Text = "***"
            LabelmaeHeikin2.Text = "***"
            LabelJigojiyudo1.Text = jiyuDo
            LabelJigojiyudo2.Text = jiyuDo
            Label62.Text = "***"
            Label54.Text = "***"
            ' Each sample evaluates (λ/2)^(ν/2) * x^(-ν/2-1) * exp(-λ/(2x)), divided by gmA(ν), at
            ' x = sc*i. The samples are plotted 2 pixels apart, from x 452 to 950. maxY1 and maxY2
            ' are the same expression at x = λ/(ν+2), where x^(-ν/2-1)*exp(-λ/(2x)) peaks for
            ' positive λ. They do not depend on i.
            For i = 1 To 250
                X1(i) = 2 * i + 450
                yY2(i) = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * sc * i)))
                yY1(i) = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * sc * i)))
                maxY2 = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (shakudo2 / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * shakudo2 / (jiyuDo + 2))))
                maxY1 = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (shakudo / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * shakudo / (jiyuDo + 2))))
                ' When the peak rounds to step 0, no sample lands near it, so sample 1 is raised
                ' to the peak height to keep the top of the curve on the plot. Example: λ = 1 and
                ' ν = 1 put the peak at 1/3. At sc 4 that is 0.083 steps, which rounds to 0; at sc
                ' 0.004 it is 83 steps.
                If CInt((shakudo / (jiyuDo + 2)) / sc) = 0 Then
                    yY1(1) = maxY1
                End If
                If CInt((shakudo2 / (jiyuDo + 2)) / sc) = 0 Then
                    yY2(1) = maxY2
                End If
            Next
            ' The taller of the two peaks sets the vertical scale, so both curves share one height
            ' unit and can be compared.
            If maxY2 < maxY1 Then
                maxY = maxY1
            End If
            If maxY2 >= maxY1 Then
                maxY = maxY2
            End If
            ' Heights become whole numbers from 50 to 300: a sample at the common peak maps to
            ' 300, and a sample near zero density maps to 50.
            For i = 0 To 250
                X1(0) = 450
                Y2(i) = CInt(yY2(i) / maxY * 250) + 50
                Y1(i) = CInt(yY1(i) / maxY * 250) + 50
            Next
            ' The warning shows when curve 1 rounds to zero height at both sample 80 and sample
            ' 170, and hides when the curve is above zero at both. In any other case it keeps its
            ' previous visibility.
            If Y1(80) <= 50 And Y1(170) <= 50 Then
                ChuiLabel.Visible = True
            End If
            If Y1(80) > 50 And Y1(170) > 50 Then
                ChuiLabel.Visible = False
            End If
            Dim posAr, prob, regPro1, regPro2 As Double
            posAr = 0
            regPro1 = 0
            prob = 0
            regPro2 = 0
            ' A rectangle sum. Each (Y - 50) is about the density divided by maxY, times 250.
            ' Dividing by 250, multiplying by maxY and multiplying by the width sc therefore gives
            ' density times width, summed from sample 0 up to TrackBarJogen. With TrackBarJogen at
            ' 100 and sc at 0.02, the range runs up to a variance of 2.0. Rounding each height to
            ' a whole pixel makes the result approximate.
            For i = 0 To TrackBarJogen.Value
                posAr = posAr + Y2(i) - 50
                prob = prob + Y1(i) - 50
            Next
            ' The cap at 1 stops the rounded pixel sum from showing a probability above 1 when the
            ' range covers nearly the whole curve.
            posAr = posAr / 250 * maxY * sc
            prob = prob / 250 * maxY * sc
            If posAr >= 1 Then
                posAr = 1
            End If
            If prob >= 1 Then
                prob = 1
            End If
            ' LabelPost shows the probability under curve 2 (λ from heihouwaBar2) and probValue
            ' the one under curve 1, each rounded to four decimals.
            LabelPost.Text = Math.Round(posAr, 4)
            probValue.Text = Math.Round(prob, 4)
            If RadioButton1.Checked = True Then
                jizenpro1.Text = "***"
                jizenpro2.Text = "***"
            End If
            ' Heights are recomputed and flipped as 350 - Y, so on screen a zero height sits at y
            ' 300 and the common peak at y 50. Each point is first drawn as a zero-length line,
            ' then the next loop joins neighbours 0 to 250 with segments. In this mode only the
            ' red and blue posterior curves are drawn.
            For i = 0 To 250
                X1(0) = 450
                Y2(i) = CInt(yY2(i) / maxY * 250) + 50
                Y2(i) = 350 - Y2(i)

                Y1(i) = CInt(yY1(i) / maxY * 250) + 50
                Y1(i) = 350 - Y1(i)

                chara2.DrawLine(pen2, X1(i), Y1(i), X1(i), Y1(i))
                chara4.DrawLine(pen4, X1(i), Y2(i), X1(i), Y2(i))
            Next
            For i = 0 To 249
                chara2.DrawLine(pen2, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
                chara4.DrawLine(pen4, X1(i), Y2(i), X1(i + 1), Y2(i + 1))
            Next
        End If
        ' With a prior, the prior has ν0 = NumericUpDown1 - 2 and the posterior has ν =
        ' NumericUpDown2 + ν0. Because maejiyuDo + 2 gives back NumericUpDown1, the posterior λ
        ' adds the prior λ0, the observed sum of squares and (x̄ - μ0)² * n0*n/(n0+n). Example: n0
        ' = n = 3, λ0 = 1, a sum of 1, x̄ = 1.0 and μ0 = 0 give ν0 = 1, ν = 4 and λ = 1 + 1 + 9/6
        ' = 3.5.
        If RadioButton2.Checked = True Then
            maejiyuDo = Convert.ToInt64(NumericUpDown1.Value - 2)
            jiyuDo = Convert.ToInt64(NumericUpDown2.Value + maejiyuDo)
            hehoWa = heihouwaBar.Value + shakudo
            maeshakudo = maeshakuBar.Value
            maeshakudo2 = maeshakuBar2.Value
            hehoWa = heihouwaBar.Value
            hehoWa2 = heihouwaBar2.Value
            ' The cross term weights the squared gap between the observed mean and the prior mean.
            ' When the two means are equal it drops out, and λ is just the sum of the two scales.
            shakudo = hehoWa + maeshakudo + ((kansokuheikin - preheikin) * (kansokuheikin - preheikin)) * (maejiyuDo + 2) * NumericUpDown2.Value / (maejiyuDo + 2 + NumericUpDown2.Value)
            shakudo2 = hehoWa2 + maeshakudo2 + ((kansokuheikin2 - preheikin2) * (kansokuheikin2 - preheikin2)) * (maejiyuDo + 2) * NumericUpDown2.Value / (maejiyuDo + 2 + NumericUpDown2.Value)
            LabeljizenJiyu1.Text = maejiyuDo
            LabeljizenJiyu2.Text = maejiyuDo
            LabeljizenShaku1.Text = maeshakuBar.Value
            LabeljizenShaku2.Text = maeshakuBar2.Value
            ' The posterior λ is shown to one decimal, since the mean term can make it fractional.
            LabelJigoshaku1.Text = Math.Round(shakudo, 1)
            LabelJigoshaku2.Text = Math.Round(shakudo2, 1)
            LabelJigojiyudo1.Text = jiyuDo
            LabelJigojiyudo2.Text = jiyuDo
            ' The upper limit of the probability range in variance units, shown only in this mode.
            Label62.Text = TrackBarJogen.Value * sc
            Label54.Text = TrackBarJogen.Value * sc
            For i = 1 To 250
                X1(i) = 2 * i + 450
                yY2(i) = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * sc * i)))
                yY1(i) = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * sc * i)))
                maxY2 = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (shakudo2 / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * shakudo2 / (jiyuDo + 2))))
                maxY1 = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (shakudo / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * shakudo / (jiyuDo + 2))))
                ' The prior curves use the same expression, with ν0 and with λ0 taken directly
                ' from maeshakuBar and maeshakuBar2.
                preyY2(i) = 1 / gmA(maejiyuDo) * ((maeshakudo2 / 2) ^ (maejiyuDo / 2)) * (sc * i) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo2 / (2 * sc * i)))
                preyY1(i) = 1 / gmA(maejiyuDo) * ((maeshakudo / 2) ^ (maejiyuDo / 2)) * (sc * i) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo / (2 * sc * i)))
                premaxY2 = 1 / gmA(maejiyuDo) * ((maeshakudo2 / 2) ^ (maejiyuDo / 2)) * (maeshakudo2 / (maejiyuDo + 2)) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo2 / ((2 * maeshakudo2) / (maejiyuDo + 2))))
                premaxY1 = 1 / gmA(maejiyuDo) * ((maeshakudo / 2) ^ (maejiyuDo / 2)) * (maeshakudo / (maejiyuDo + 2)) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo / ((2 * maeshakudo) / (maejiyuDo + 2))))

                ' The same rule as in the no-prior branch: a peak that rounds to step 0 is moved
                ' onto sample 1, here for all four curves.
                If CInt((shakudo / (jiyuDo + 2)) / sc) = 0 Then
                    yY1(1) = maxY1
                End If
                If CInt((shakudo2 / (jiyuDo + 2)) / sc) = 0 Then
                    yY2(1) = maxY2
                End If
                If CInt((maeshakudo / (maejiyuDo + 2)) / sc) = 0 Then
                    preyY1(1) = premaxY1
                End If
                If CInt((maeshakudo2 / (maejiyuDo + 2)) / sc) = 0 Then
                    preyY2(1) = premaxY2
                End If

                ' In this branch each peak also rises to any sample that exceeds it. Every stored
                ' peak therefore ends at least as high as each plotted sample of its curve.
                If maxY2 <= yY2(i) Then
                    maxY2 = yY2(i)
                End If
                If maxY1 <= yY1(i) Then
                    maxY1 = yY1(i)
                End If


                If premaxY2 <= preyY2(i) Then
                    premaxY2 = preyY2(i)
                End If
                If premaxY1 <= preyY1(i) Then
                    premaxY1 = preyY1(i)
                End If


            Next
            ' The largest of the four peaks becomes the common height unit, so prior and posterior
            ' curves share one vertical scale. On a tie more than one test passes and the later
            ' one wins, which gives the same value.
            If maxY1 >= maxY2 And maxY1 >= premaxY1 And maxY1 >= premaxY2 Then
                maxY = maxY1
            End If
            If maxY2 >= maxY1 And maxY2 >= premaxY1 And maxY2 >= premaxY2 Then
                maxY = maxY2
            End If
            If premaxY1 >= maxY2 And premaxY1 >= maxY1 And premaxY1 >= premaxY2 Then
                maxY = premaxY1
            End If
            If premaxY2 >= maxY1 And premaxY2 >= maxY2 And premaxY2 >= premaxY1 Then
                maxY = premaxY2
            End If

            For i = 0 To 250
                X1(0) = 450
                Y2(i) = CInt(yY2(i) / maxY * 250) + 50
                Y1(i) = CInt(yY1(i) / maxY * 250) + 50

                ' The prior curves are mapped against the same maxY, so a flatter prior is drawn
                ' lower than a sharper posterior.
                preY2(i) = CInt(preyY2(i) / maxY * 250) + 50
                preY1(i) = CInt(preyY1(i) / maxY * 250) + 50
            Next
            If Y1(80) <= 50 And Y1(170) <= 50 Then
                ChuiLabel.Visible = True
            End If
            If Y1(80) > 50 And Y1(170) > 50 Then
                ChuiLabel.Visible = False
            End If

            Dim posAr, prob, regPro1, regPro2 As Double
            posAr = 0
            regPro1 = 0
            prob = 0
            regPro2 = 0
            ' The same rectangle sum as in the no-prior branch, for all four curves. regPro1 and
            ' regPro2 are the prior probabilities shown in jizenpro1 and jizenpro2.
            For i = 0 To TrackBarJogen.Value
                posAr = posAr + Y2(i) - 50
                prob = prob + Y1(i) - 50
                regPro1 = regPro1 + preY1(i) - 50
                regPro2 = regPro2 + preY2(i) - 50
            Next
            ' Each sum is converted back from pixel heights to density times sc, then capped at 1.
            posAr = posAr / 250 * maxY * sc
            prob = prob / 250 * maxY * sc
            regPro2 = regPro2 / 250 * maxY * sc
            regPro1 = regPro1 / 250 * maxY * sc
            If posAr >= 1 Then
                posAr = 1
            End If
            If prob >= 1 Then
                prob = 1
            End If
            If regPro2 >= 1 Then
                regPro2 = 1
            End If
            If regPro1 >= 1 Then
                regPro1 = 1
            End If
            LabelPost.Text = Math.Round(posAr, 4)
            probValue.Text = Math.Round(prob, 4)
            jizenpro1.Text = Math.Round(regPro1, 4)
            jizenpro2.Text = Math.Round(regPro2, 4)
            If RadioButton1.Checked = True Then
                probValue.Text = "***"
            End If

            ' Drawn as in the no-prior branch, but with all four curves: pink and light blue for
            ' the priors, red and blue for the posteriors.
            For i = 0 To 250
                X1(0) = 450
                Y2(i) = CInt(yY2(i) / maxY * 250) + 50
                Y2(i) = 350 - Y2(i)

                Y1(i) = CInt(yY1(i) / maxY * 250) + 50
                Y1(i) = 350 - Y1(i)

                preY2(i) = CInt(preyY2(i) / maxY * 250) + 50
                preY2(i) = 350 - preY2(i)

                preY1(i) = CInt(preyY1(i) / maxY * 250) + 50
                preY1(i) = 350 - preY1(i)

                chara2.DrawLine(pen2, X1(i), Y1(i), X1(i), Y1(i))
                chara4.DrawLine(pen4, X1(i), Y2(i), X1(i), Y2(i))

                chara1.DrawLine(pen1, X1(i), preY1(i), X1(i), preY1(i))
                chara3.DrawLine(pen3, X1(i), preY2(i), X1(i), preY2(i))

            Next
            For i = 0 To 249
                chara2.DrawLine(pen2, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
                chara4.DrawLine(pen4, X1(i), Y2(i), X1(i + 1), Y2(i + 1))

                chara1.DrawLine(pen1, X1(i), preY1(i), X1(i + 1), preY1(i + 1))
                chara3.DrawLine(pen3, X1(i), preY2(i), X1(i + 1), preY2(i + 1))

            Next
        End If
        ' The pens and the four Graphics objects are created anew on every paint, so they are
        ' released here each time.
        pen1.Dispose()
        pen2.Dispose()
        pen3.Dispose()
        pen4.Dispose()
        chara1.Dispose()
        chara2.Dispose()
        chara3.Dispose()
        chara4.Dispose()
    End Sub
    ''' <summary>
    ''' The two sample sizes are capped at 28 together. When this change pushes the sum over 28,
    ''' NumericUpDown1 drops to the remainder; for example, n = 20 with n0 = 10 sets n0 to 8. That
    ''' assignment raises NumericUpDown1's own ValueChanged, which repaints again. The Refresh here
    ''' runs before the cap, so it still sees the uncapped pair.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        Refresh()
        If NumericUpDown1.Value + NumericUpDown2.Value > 28 Then
            NumericUpDown1.Value = 28 - NumericUpDown2.Value
        End If
    End Sub

    ''' <summary>
    ''' The mirror of the rule above: NumericUpDown2 is lowered so that n0 keeps the value just
    ''' chosen.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        Refresh()
        If NumericUpDown1.Value + NumericUpDown2.Value > 28 Then
            NumericUpDown2.Value = 28 - NumericUpDown1.Value
        End If
    End Sub

    ''' <summary>
    ''' Refresh repaints first, and Paint sets sc from the same bar, so the value computed here
    ''' matches the one the curves used. This handler fills the upper-limit captions, which Paint
    ''' does not set.
    ''' </summary>
    Private Sub yokoScaleBar_ValueChanged(sender As Object, e As EventArgs) Handles yokoScaleBar.ValueChanged
        Refresh()
        sci = yokoScaleBar.Value

        If sci = 0 Then
            sc = 0.004
        End If
        If sci = 1 Then
            sc = 0.02
        End If
        If sci = 2 Then
            sc = 0.04
        End If
        If sci = 3 Then
            sc = 0.08
        End If
        If sci = 4 Then
            sc = 0.2
        End If
        If sci = 5 Then
            sc = 0.4
        End If
        If sci = 6 Then
            sc = 2.0
        End If
        If sci = 7 Then
            sc = 4.0
        End If

        ' The limit is TrackBarJogen steps of sc, in variance units; at sc 0.2 and TrackBarJogen
        ' 50 the captions read 10.
        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
    End Sub

    Private Sub Form15_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Checks that ManualPath exists before opening it. If the check fails, it shows a not-found
    ''' message and returns without calling Process.Start.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        '取説
        If IO.File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Exit Sub
        End If
        Process.Start(ManualPath)
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Close()
    End Sub

    ''' <summary>
    ''' Shows versionD as a modal dialog, so this form waits until that dialog closes.
    ''' </summary>
    Private Sub ButtonVer_Click_1(sender As Object, e As EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows fixed notes about the vertical scaling, the rounding, the numerical integration and
    ''' screen flicker. The notes are in Japanese in either language mode.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr &
"計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr &
"確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr &
"本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Moves the marker panel to x = 450 + 2*TrackBarJogen, the pixel the plot gives sample
    ''' TrackBarJogen (2*i + 450). The marker therefore lines up with where the probability sum
    ''' stops, at y 50, the top of the plot.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarJogen.ValueChanged
        Refresh()
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
        sci = yokoScaleBar.Value
        If sci = 0 Then
            sc = 0.004
        End If
        If sci = 1 Then
            sc = 0.02
        End If
        If sci = 2 Then
            sc = 0.04
        End If
        If sci = 3 Then
            sc = 0.08
        End If
        If sci = 4 Then
            sc = 0.2
        End If
        If sci = 5 Then
            sc = 0.4
        End If
        If sci = 6 Then
            sc = 2.0
        End If
        If sci = 7 Then
            sc = 4.0
        End If

        LabelJogen.Text = TrackBarJogen.Value * sc

        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
        ' Label62 and Label54 show the limit only when a prior is used; in no-prior mode they go
        ' back to "***", as Paint also does.
        Label62.Text = TrackBarJogen.Value * sc
        Label54.Text = TrackBarJogen.Value * sc
        If RadioButton1.Checked = True Then
            Label62.Text = "***"
            Label54.Text = "***"
        End If

    End Sub

    ''' <summary>
    ''' Each input bar, radio button and the mean-window scroll bar only calls Refresh; the Paint
    ''' handler reads their values and redraws.
    ''' </summary>
    Private Sub heihouwaBar_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar.ValueChanged
        Refresh()
    End Sub

    Private Sub heihouwaBar2_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar2.ValueChanged
        Refresh()
    End Sub

    Private Sub maeshakuBar_ValueChanged(sender As Object, e As EventArgs) Handles maeshakuBar.ValueChanged
        Refresh()
    End Sub

    Private Sub maeshakuBar2_ValueChanged(sender As Object, e As EventArgs) Handles maeshakuBar2.ValueChanged
        Refresh()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Refresh()
    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar2.ValueChanged
        Refresh()
    End Sub

    Private Sub kansokuheikinBar_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar.ValueChanged
        Refresh()
    End Sub

    Private Sub maeHeikinBar_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar.ValueChanged
        Refresh()
    End Sub

    Private Sub maeHeikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar2.ValueChanged
        Refresh()
    End Sub

    Private Sub HScrollBar2_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar2.ValueChanged
        Refresh()
    End Sub

    ''' <summary>
    ''' Refresh runs first. After that, each assignment that changes a value raises that control's
    ''' handler, which repaints again. HScrollBar2 is reset before the mean bars, so its repaint
    ''' moves their range back to -1000 to 1000 before they are set to 0. The defaults n0 = n = 3
    ''' sum to 6, within the cap of 28.
    ''' </summary>
    Private Sub ButtonReSet_Click(sender As Object, e As EventArgs) Handles ButtonReSet.Click
        Refresh()
        HScrollBar2.Value = 0
        RadioButton1.Checked = True
        RadioButton2.Checked = False
        NumericUpDown1.Value = 3
        NumericUpDown2.Value = 3
        maeshakuBar.Value = 1
        maeshakuBar2.Value = 1
        heihouwaBar.Value = 1
        heihouwaBar2.Value = 1
        maeHeikinBar.Value = 0
        maeHeikinBar2.Value = 0
        kansokuheikinBar.Value = 0
        kansokuheikinBar2.Value = 0
        TrackBarJogen.Value = 0
        yokoScaleBar.Value = 0
    End Sub

#Region "印刷"

    ''' <summary>
    ''' Copies the form's current pixels into memoryImage before the print dialog opens, so the page
    ''' shows the curves as they are drawn on screen. The PrintPage handler is attached to a new
    ''' PrintDocument on each call, and Print runs only when the dialog returns OK. The Finally
    ''' block disposes the image, the document and the dialog whether printing succeeds, is
    ''' cancelled or throws; an exception still reaches ButtonPO's error handler.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)
        memoryImage = CaptureControl(frm)
        Dim pd As New System.Drawing.Printing.PrintDocument()

        ' The handler is attached to a document that lives only for this call, so it never builds
        ' up across prints.
        AddHandler pd.PrintPage, New System.Drawing.Printing.PrintPageEventHandler(AddressOf PrintDocument1_PrintPage)

        Dim pdf As New PrintDialog()
        pdf.Document = pd

        Try
            If pdf.ShowDialog() = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            memoryImage.Dispose()
            pd.Dispose()
            pdf.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds a bitmap the size of the control's client area and copies the screen pixels into it
    ''' with a GDI BitBlt between the two device contexts. Because it copies what is on screen,
    ''' anything drawn through CreateGraphics, such as the curves, is included. The local
    ''' memoryImage hides the member of the same name. The caller stores the returned bitmap and
    ''' disposes of it.
    ''' </summary>
    Public Function CaptureControl(ctrl As Control) As Bitmap
        Dim g1 As Graphics = ctrl.CreateGraphics()
        Dim memoryImage As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g1)
        Dim g2 As Graphics = Graphics.FromImage(memoryImage)

        Dim dc1 As IntPtr = g1.GetHdc()
        Dim dc2 As IntPtr = g2.GetHdc()

        BitBlt(dc2, 0, 0, memoryImage.Width, memoryImage.Height, dc1, 0, 0, SRCCOPY)

        ' Both device contexts are released before the Graphics objects that handed them out are
        ' disposed.
        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)

        g2.Dispose()
        g1.Dispose()

        Return memoryImage
    End Function

    ''' <summary>
    ''' Draws the captured image at 75% size from (35, 35) on the page; a 1200 by 800 capture prints
    ''' at 900 by 600. Assigning the Double product back to Int32 rounds it to a whole number.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

        Dim w As Int32 = memoryImage.Width
        Dim h As Int32 = memoryImage.Height

        w = w * 0.75
        h = h * 0.75


        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub

#End Region

    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing jumps to L0 and ends the handler with an error
        ' message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)
    End Sub

    ''' <summary>
    ''' Cycles the form's language on each click, as Form14 does. A count of 0 applies the Japanese
    ''' captions and layout, then moves to 1. A count of 1 applies the English captions, then moves
    ''' back to 0, and count starts at 1. Any other count only returns to 0.
    ''' </summary>
    Private Sub switch_Click(sender As Object, e As EventArgs) Handles switch.Click
        ' This branch sets the designer's Font, Location, Size and Text again, while the English
        ' branch mostly changes only Text and Font.
        If count = 0 Then
            ' Advancing count first means the next click takes the English branch.
            count = count + 1

            switch.Text = "日/英"
            Label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label15.Location = New Point(144, 28)
            Label15.Size = New Size(264, 24)
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            Label8.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label8.Location = New Point(140, 58)
            Label8.Size = New Size(300, 50)
            ' The full-width spaces in these captions leave gaps where the subscript labels, made
            ' visible below, sit over the text.
            Label8.Text = "二変量正規母集団(確率変数x　、x　の平均ベクトル(μ　、μ　)、サンプル数ｎ、分散共分散行列Σ)についての事前情報が得られていない場合"
            Label9.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label9.Location = New Point(140, 114)
            Label9.Size = New Size(292, 68)
            Label9.Text = "二変量正規母集団の事後分布の自然共役事前分布の平均ベクトル、サンプル数、分散共分散行列がそれぞれ(μ 　 、μ 　 )　、ｎ　 、Λ　である場合"
            ' The menu buttons stack in a 104-wide column at x 0, as in Form14.
            Button4.Location = New Point(0, 0)
            Button4.Size = New Size(104, 24)
            Button4.Text = "説明書を見る"
            Button3.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Button3.Location = New Point(0, 24)
            Button3.Size = New Size(104, 24)
            Button3.Text = "Menuにもどる"
            ButtonVer.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            ButtonVer.Location = New Point(0, 48)
            ButtonVer.Size = New Size(104, 24)
            ButtonVer.Text = "バージョン情報"
            Button1.Location = New Point(0, 72)
            Button1.Size = New Size(104, 23)
            Button1.Text = "note"
            ButtonPO.Location = New Point(0, 95)
            ButtonPO.Size = New Size(104, 23)
            ButtonPO.Text = "画面を印刷する"
            ButtonReSet.Location = New Point(0, 118)
            ButtonReSet.Size = New Size(104, 23)
            ButtonReSet.Text = "初期値にもどす"
            ' Input captions down the left-hand side, from the prior sample size to the observed
            ' means.
            Label14.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label14.Location = New Point(8, 191)
            Label14.Size = New Size(204, 21)
            Label14.Text = "自然共役事前分布の標本数n"
            Label14.TextAlign = ContentAlignment.MiddleLeft
            Label13.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label13.Location = New Point(7, 220)
            Label13.Size = New Size(182, 45)
            Label13.Text = "自然共役事前分布のΛ　の対角要素λ"
            Label11.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label11.Location = New Point(7, 268)
            Label11.Size = New Size(182, 47)
            Label11.Text = "自然共役事前分布のΛ　の対角要素λ"
            Label10.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label10.Location = New Point(8, 320)
            Label10.Size = New Size(194, 16)
            Label10.Text = "観測値標本数　ｎ"
            Label72.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label72.Location = New Point(8, 348)
            Label72.Size = New Size(176, 36)
            Label72.Text = "ｘ　の観測値の偏差平方和"
            Label73.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label73.Location = New Point(8, 396)
            Label73.Size = New Size(176, 38)
            Label73.Text = "ｘ　の観測値の偏差平方和"
            Label19.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label19.Location = New Point(8, 452)
            Label19.Size = New Size(170, 32)
            Label19.Text = "事前情報の平均ベクトルの要素μ"
            Label71.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label71.Location = New Point(8, 508)
            Label71.Size = New Size(170, 32)
            Label71.Text = "事前情報の平均ベクトルの要素μ"
            Label93.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label93.Location = New Point(8, 558)
            Label93.Size = New Size(180, 32)
            Label93.Text = "ｘ　の観測値の平均ｘ"
            Label91.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label91.Location = New Point(8, 614)
            Label91.Size = New Size(180, 32)
            Label91.Text = "ｘ　の観測値の平均ｘ"
            ' The bars over the sample-mean ｘ end on the top edge of Label93 and Label91. Their x
            ' position differs between languages to follow where that ｘ falls in each caption.
            Label120.Location = New Point(129, 552)
            Label120.Size = New Size(16, 6)
            Label120.Text = "―"
            Label120.TextAlign = ContentAlignment.TopCenter
            Label121.Location = New Point(128, 608)
            Label121.Size = New Size(16, 6)
            Label121.Text = "―"
            Label121.TextAlign = ContentAlignment.TopCenter
            ' Captions around the plot: the mean-window hint above it, the upper-limit label and
            ' the scale-bar hint below it, and the scale warning between them.
            Label119.Location = New Point(450, 18)
            Label119.Size = New Size(222, 16)
            Label119.Text = "平均の選択範囲をずらす"
            Label119.TextAlign = ContentAlignment.TopRight
            Label49.Location = New Point(450, 328)
            Label49.Size = New Size(86, 16)
            Label49.Text = "範囲上限"
            Label49.TextAlign = ContentAlignment.TopRight
            Label36.Location = New Point(452, 388)
            Label36.Size = New Size(260, 16)
            Label36.Text = "グラフ横軸のスケールを変える"
            Label36.TextAlign = ContentAlignment.MiddleRight
            ChuiLabel.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            ChuiLabel.Location = New Point(528, 368)
            ChuiLabel.Size = New Size(465, 16)
            ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
            Label109.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label109.Location = New Point(450, 417)
            Label109.Size = New Size(234, 36)
            Label109.Text = "分散共分散行列の対角要素σ　σ　　について"
            ' Probability rows: σ11 and σ22 of the prior at y 457 and 481, then of the posterior at
            ' y 505 and 529. Each row reads caption, lower bound, "と", upper bound, "の範囲で存在する
            ' 確率≒" and the value.
            Label67.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label67.Location = New Point(450, 457)
            Label67.Size = New Size(232, 20)
            Label67.Text = "σ　　の事前分布が"
            Label67.TextAlign = ContentAlignment.TopRight
            Label66.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label66.Location = New Point(450, 481)
            Label66.Size = New Size(232, 20)
            Label66.Text = "σ　　の事前分布が"
            Label66.TextAlign = ContentAlignment.TopRight
            Label59.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label59.Location = New Point(450, 505)
            Label59.Size = New Size(232, 20)
            Label59.Text = "σ　　の事後分布が"
            Label59.TextAlign = ContentAlignment.TopRight
            Label58.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label58.Location = New Point(450, 529)
            Label58.Size = New Size(232, 20)
            Label58.Text = "σ　　の事後分布が"
            Label58.TextAlign = ContentAlignment.TopRight
            Label63.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label63.Location = New Point(700, 457)
            Label63.Size = New Size(22, 18)
            Label63.Text = "と"
            Label63.TextAlign = ContentAlignment.MiddleCenter
            Label56.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label56.Location = New Point(700, 481)
            Label56.Size = New Size(22, 18)
            Label56.Text = "と"
            Label56.TextAlign = ContentAlignment.MiddleCenter
            Label48.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label48.Location = New Point(700, 505)
            Label48.Size = New Size(22, 18)
            Label48.Text = "と"
            Label48.TextAlign = ContentAlignment.MiddleCenter
            Label55.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label55.Location = New Point(700, 529)
            Label55.Size = New Size(22, 18)
            Label55.Text = "と"
            Label55.TextAlign = ContentAlignment.MiddleCenter
            Label61.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label61.Location = New Point(761, 457)
            Label61.Size = New Size(182, 18)
            Label61.Text = "の範囲で存在する確率≒"
            Label61.TextAlign = ContentAlignment.MiddleCenter
            Label52.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label52.Location = New Point(761, 481)
            Label52.Size = New Size(182, 18)
            Label52.Text = "の範囲で存在する確率≒"
            Label52.TextAlign = ContentAlignment.MiddleCenter
            Label46.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label46.Location = New Point(761, 505)
            Label46.Size = New Size(182, 18)
            Label46.Text = "の範囲で存在する確率≒"
            Label46.TextAlign = ContentAlignment.MiddleCenter
            Label53.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label53.Location = New Point(761, 529)
            Label53.Size = New Size(182, 18)
            Label53.Text = "の範囲で存在する確率≒"
            Label53.TextAlign = ContentAlignment.MiddleCenter
            ' Distribution captions and their line-colour tags, one row each from y 557 to 635.
            ' The designer gives these captions and Label86 no font of their own, so ResetFont
            ' gives back the form's font after the English branch's smaller one.
            Label89.ResetFont()
            Label89.Location = New Point(538, 557)
            Label89.Size = New Size(174, 16)
            Label89.Text = "σ　　の事前分布"
            Label89.TextAlign = ContentAlignment.TopRight
            Label88.ResetFont()
            Label88.Location = New Point(538, 583)
            Label88.Size = New Size(174, 16)
            Label88.Text = "σ　　の事前分布"
            Label88.TextAlign = ContentAlignment.TopRight
            Label1.ResetFont()
            Label1.Location = New Point(538, 609)
            Label1.Size = New Size(174, 16)
            Label1.Text = "σ　　の事後分布"
            Label1.TextAlign = ContentAlignment.TopRight
            Label2.ResetFont()
            Label2.Location = New Point(538, 635)
            Label2.Size = New Size(174, 16)
            Label2.Text = "σ　　の事後分布"
            Label2.TextAlign = ContentAlignment.TopRight
            Label87.Location = New Point(714, 557)
            Label87.Size = New Size(62, 16)
            Label87.Text = "（薄赤線）"
            Label86.ResetFont()
            Label86.Location = New Point(712, 583)
            Label86.Size = New Size(70, 16)
            Label86.Text = "（薄青線）"
            Label3.Location = New Point(712, 609)
            Label3.Size = New Size(48, 16)
            Label3.Text = "（赤線）"
            Label4.Location = New Point(712, 635)
            Label4.Size = New Size(48, 16)
            Label4.Text = "（青線）"
            Label26.Location = New Point(584, 663)
            Label26.Size = New Size(398, 16)
            Label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"
            ' This list must match the one in the English branch item for item: the subscripts and
            ' exponents laid over the Japanese captions.
            Label12.Visible = True
            Label17.Visible = True
            Label18.Visible = True
            Label27.Visible = True
            Label32.Visible = True
            Label33.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label45.Visible = True
            Label47.Visible = True
            Label50.Visible = True
            Label51.Visible = True
            Label60.Visible = True
            Label65.Visible = True
            Label68.Visible = True
            Label69.Visible = True
            Label70.Visible = True
            Label90.Visible = True
            Label92.Visible = True
            Label95.Visible = True
            Label96.Visible = True
            Label97.Visible = True
            Label98.Visible = True
            Label99.Visible = True
            Label100.Visible = True
            Label101.Visible = True
            Label102.Visible = True
            Label103.Visible = True
            Label104.Visible = True
            Label105.Visible = True
            Label106.Visible = True
            Label107.Visible = True
            Label108.Visible = True
            Label110.Visible = True
            Label111.Visible = True
            Label112.Visible = True
            Label113.Visible = True
            Label115.Visible = True
            Label116.Visible = True
            Label117.Visible = True
            Label118.Visible = True

            Me.Text = "二変量正規母集団の分散共分散行列の対角要素の周辺事後確率分布を推測する"

        ElseIf count = 1 Then
            ' Resetting count to 0 makes the next click take the Japanese branch again.
            count = 0

            switch.Text = "JPN/EN"
            Label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label15.Text = "Select one of the following"
            Label8.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label8.Text = "No prior information on the bivariate normal population(Random variable:x1,x2, Mean vector(μ1,μ2),Sample size:n,Variance-covariance matrix:∑)"
            Label9.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label9.Text = "Prior information on the bivariate normal population is obtained as natural conjugate prior distribution(Mean vector(μo1,μo2),Sample size:no,Variance-covariance matrix:Λo.   DOF: degrees of freedom)"
            Button4.Text = "Instructions"
            Button3.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Button3.Text = "Back to Menu"
            ButtonVer.Font = New Font("MS UI Gothic", 8, FontStyle.Regular, GraphicsUnit.Point, 128)
            ButtonVer.Text = "Version information"
            Button1.Text = "Note"
            ButtonReSet.Text = "Refresh"
            ButtonPO.Text = "Print"
            ' The input captions keep their Japanese box sizes. Only the font drops to 9 pt for the
            ' longer English text, whose inline notation (no, λo11, ｘ1) replaces the hidden labels.
            Label14.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label14.Text = "Sample size of prior distribution: no"
            Label13.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label13.Text = "Diagonal element of scale matrix Λo of natural conjugate prior distribution: λo11"
            Label11.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label11.Text = "Diagonal element of scale matrix Λo of natural conjugate prior distribution: λo22"
            Label10.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label10.Text = "Sample size of observed values: n"
            Label72.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label72.Text = "Sum of squared deviations of the observed values on ｘ1"
            Label73.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label73.Text = "Sum of squared deviations of the observed values on ｘ2"
            Label19.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label19.Text = "Element of the mean vector of natural conjugate priors:μo1"
            Label71.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label71.Text = "Element of the mean vector of natural conjugate priors:μo2"
            Label93.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label93.Text = "Mean of observed values of ｘ1:ｘ1"
            Label91.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label91.Text = "Mean of observed values of ｘ2:ｘ2"
            ' Only the x position of the bars differs from the Japanese branch.
            Label120.Location = New Point(166, 552)
            Label121.Location = New Point(166, 608)
            Label119.Text = "Move the average range←→"
            Label49.Text = "Upper limit"
            Label36.Text = "Change the scale on the horizontal axis ←→"
            ChuiLabel.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            ChuiLabel.Text = "When calculating the probability, adjust the scale on the horizontal axis of the graph."
            Label109.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label109.Text = "On the diagonal elements σ11^2, σ22^2 of the variance-covariance matrix"
            ' The English probability captions start with ", the probability of", so they read on
            ' from "... distribution, in the range of" and the two bounds in the same row. The
            ' captions end 2 pixels short of the lower bound, which would hide the last letter.
            Label67.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label67.Text = "Prior distribution, in the range of"
            Label67.Size = New Size(230, 20)
            Label66.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label66.Text = "Prior distribution, in the range of"
            Label66.Size = New Size(230, 20)
            Label59.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label59.Text = "Posterior distribution, in the range of"
            Label59.Size = New Size(230, 20)
            Label58.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label58.Text = "Posterior distribution, in the range of"
            Label58.Size = New Size(230, 20)
            Label63.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label63.Text = "to"
            Label56.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label56.Text = "to"
            Label48.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label48.Text = "to"
            Label55.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label55.Text = "to"
            Label61.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label61.Text = ", the probability of σ11^2≒"
            Label52.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label52.Text = ", the probability of σ22^2≒"
            Label46.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label46.Text = ", the probability of σ11^2≒"
            Label53.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label53.Text = ", the probability of σ22^2≒"
            Label89.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label89.Text = "Prior distribution of σ11^2"
            Label88.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label88.Text = "Prior distribution of σ22^2"
            Label1.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label1.Text = "Posterior distribution of σ11^2"
            Label2.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label2.Text = "Posterior distribution of σ22^2"
            ' The colour tags name the same pens Paint uses: pink and light blue for the priors,
            ' red and blue for the posteriors.
            Label87.Text = "（Pink）"
            Label86.Font = New Font("MS UI Gothic", 8, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label86.Text = "（Light blue）"
            Label3.Text = "(Red）"
            Label4.Text = "(Blue）"
            Label26.Text = "(ν，λ): inverse chi square distribution, DOF:ν、Scale:λ)"
            Label12.Visible = False
            Label17.Visible = False
            Label18.Visible = False
            Label27.Visible = False
            Label32.Visible = False
            Label33.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label45.Visible = False
            Label47.Visible = False
            Label50.Visible = False
            Label51.Visible = False
            Label60.Visible = False
            Label65.Visible = False
            Label68.Visible = False
            Label69.Visible = False
            Label70.Visible = False
            Label90.Visible = False
            Label92.Visible = False
            Label95.Visible = False
            Label96.Visible = False
            Label97.Visible = False
            Label98.Visible = False
            Label99.Visible = False
            Label100.Visible = False
            Label101.Visible = False
            Label102.Visible = False
            Label103.Visible = False
            Label104.Visible = False
            Label105.Visible = False
            Label106.Visible = False
            Label107.Visible = False
            Label108.Visible = False
            Label110.Visible = False
            Label111.Visible = False
            Label112.Visible = False
            Label113.Visible = False
            Label115.Visible = False
            Label116.Visible = False
            Label117.Visible = False
            Label118.Visible = False

            Me.Text = "Inference of the diagonal elements of the variance-covariance matrix of bivariate normal population"

        Else
            ' No layout is applied here, so the click after this one applies the Japanese layout.
            count = 0
        End If

    End Sub
End Class
