' Redraws the form's chart on every paint. It reads the scroll bars, numeric inputs and check
' boxes for three groups, derives degrees of freedom, combined means and a scale term, and plots
' up to six curves shaped like Student t densities over a 200-unit window centred on HScrollBar1.
' RadioButton1 builds curves from the observed inputs alone, with the prior counts zeroed.
' RadioButton2 combines prior and observed inputs and can also draw three prior curves. Results
' pass through class-level fields: jiyuDo and ramuda1 feed the density arrays yY/zZ/wW, those feed
' the pixel arrays Y/Z/w, and the density arrays then feed the area sums between the two
' TrackBars. All of these arrays need indices 0 through 250.
Partial Public Class Form9
    Inherits Form

    Private Sub 周辺事後平均推測_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The three labels mark the centre and both edges of the plotted window, H-100 to H+100,
        ' which is the same span the sampling loop covers.
        Labelmid.Text = HScrollBar1.Value
        Labelleft.Text = HScrollBar1.Value - 100
        Labelright.Text = HScrollBar1.Value + 100
        ' Each bar works in tenths, so Value/10 always falls inside the plotted window. For
        ' example, with H=20 the range is -800..1200, and the readable means run from -80.0 to
        ' 120.0.
        kansokuheikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar1.Value * 10
        kansokuheikinBar2.Minimum = -1000 + HScrollBar1.Value * 10
        kansokuheikinBar2.Maximum = 1000 + HScrollBar1.Value * 10
        kansokuheikinBar3.Minimum = -1000 + HScrollBar1.Value * 10
        kansokuheikinBar3.Maximum = 1000 + HScrollBar1.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar1.Value * 10
        maeHeikinBar2.Minimum = -1000 + HScrollBar1.Value * 10
        maeHeikinBar2.Maximum = 1000 + HScrollBar1.Value * 10
        maeHeikinBar3.Minimum = -1000 + HScrollBar1.Value * 10
        maeHeikinBar3.Maximum = 1000 + HScrollBar1.Value * 10
        ' After the window moves, each of the six mean bars is forced back inside its new
        ' Minimum..Maximum range before it is read, so no stale value outside the window reaches
        ' the calculations.
        If kansokuheikinBar.Value <= kansokuheikinBar.Minimum Then
            kansokuheikinBar.Value = kansokuheikinBar.Minimum
        End If
        If kansokuheikinBar.Value >= kansokuheikinBar.Maximum Then
            kansokuheikinBar.Value = kansokuheikinBar.Maximum
        End If
        If maeHeikinBar.Value <= maeHeikinBar.Minimum Then
            maeHeikinBar.Value = maeHeikinBar.Minimum
        End If
        If maeHeikinBar.Value >= maeHeikinBar.Maximum Then
            maeHeikinBar.Value = maeHeikinBar.Maximum
        End If
        If kansokuheikinBar2.Value <= kansokuheikinBar2.Minimum Then
            kansokuheikinBar2.Value = kansokuheikinBar2.Minimum
        End If
        If kansokuheikinBar2.Value >= kansokuheikinBar2.Maximum Then
            kansokuheikinBar2.Value = kansokuheikinBar2.Maximum
        End If
        If maeHeikinBar2.Value <= maeHeikinBar2.Minimum Then
            maeHeikinBar2.Value = maeHeikinBar2.Minimum
        End If
        If maeHeikinBar2.Value >= maeHeikinBar2.Maximum Then
            maeHeikinBar2.Value = maeHeikinBar2.Maximum
        End If
        If kansokuheikinBar3.Value <= kansokuheikinBar3.Minimum Then
            kansokuheikinBar3.Value = kansokuheikinBar3.Minimum
        End If
        If kansokuheikinBar3.Value >= kansokuheikinBar3.Maximum Then
            kansokuheikinBar3.Value = kansokuheikinBar3.Maximum
        End If
        If maeHeikinBar3.Value <= maeHeikinBar3.Minimum Then
            maeHeikinBar3.Value = maeHeikinBar3.Minimum
        End If
        If maeHeikinBar3.Value >= maeHeikinBar3.Maximum Then
            maeHeikinBar3.Value = maeHeikinBar3.Maximum
        End If

        ' All inputs are copied into class-level fields here, because the sampling loop and the
        ' area sums below read those fields rather than the controls. Dividing by 10 restores one
        ' decimal place.
        preheikin = maeHeikinBar.Value / 10
        preheikin2 = maeHeikinBar2.Value / 10
        preheikin3 = maeHeikinBar3.Value / 10
        presamSu = NumericUpDown01.Value
        presamSu2 = NumericUpDown02.Value
        presamSu3 = NumericUpDown03.Value

        ' maeshaku is added into ramuda1 in RadioButton2 mode and sets the scale of the prior
        ' curves.
        maeshaku = maeshakuBar.Value

        sampleSu = NumericUpDown1.Value
        sampleSu2 = NumericUpDown2.Value
        sampleSu3 = NumericUpDown3.Value
        kansokuheikin = kansokuheikinBar.Value / 10
        kansokuheikin2 = kansokuheikinBar2.Value / 10
        kansokuheikin3 = kansokuheikinBar3.Value / 10
        hehoWa = heihouwaBar.Value
        hehoWa2 = heihouwaBar2.Value
        hehoWa3 = heihouwaBar3.Value
        ' n1..n3 and n01..n03 repeat the sample counts. Only the variance and count labels use
        ' them.
        n1 = NumericUpDown1.Value
        n2 = NumericUpDown2.Value
        n3 = NumericUpDown3.Value
        n01 = NumericUpDown01.Value
        n02 = NumericUpDown02.Value
        n03 = NumericUpDown03.Value

        'RadioButton1はHPの事後分布
        If RadioButton1.Checked = True Then
            ' In this mode the prior counts and prior degrees of freedom are zeroed, so only the
            ' pooled observed data shape the curves.
            presamSu = 0
            presamSu2 = 0
            presamSu3 = 0
            prejiyuDo = 0
            ' Pooled degrees of freedom: with ten samples per group, jiyuDo = 30-3 = 27.
            jiyuDo = sampleSu + sampleSu2 + sampleSu3 - 3
            ramuda1 = (hehoWa + hehoWa2 + hehoWa3) / jiyuDo

            LabelmaeHeikin.Text = "****"
            LabelmaeHeikin2.Text = "****"
            LabelmaeHeikin3.Text = "****"
            probValue.Text = "***"
            LabelmaeJ.Text = "***"
            Label105.Text = "***"
            Label106.Text = "***"
            Label109.Text = "***"
            Labelmaeshaku.Text = "***"
            LabelmaeKakushin2.Text = "***"

            Labelheikin1.Text = kansokuheikinBar.Value / 10
            Labelheikin2.Text = kansokuheikinBar2.Value / 10
            Labelheikin3.Text = kansokuheikinBar3.Value / 10
            Labeljiyudo1.Text = jiyuDo
            Labeljiyudo2.Text = jiyuDo
            Labeljiyudo3.Text = jiyuDo
            ' Each label shows the pooled sum of squares divided by n times the degrees of
            ' freedom. For example, sums totalling 270 with n1=10 and jiyuDo=27 give 270/270 = 1.
            Labelbunsan1.Text = (hehoWa + hehoWa2 + hehoWa3) / (n1 * jiyuDo)
            Labelbunsan2.Text = (hehoWa + hehoWa2 + hehoWa3) / (n2 * jiyuDo)
            Labelbunsan3.Text = (hehoWa + hehoWa2 + hehoWa3) / (n3 * jiyuDo)

            Labelheikin01.Text = "***"
            Labelheikin02.Text = "***"
            Labelheikin03.Text = "***"
            Labeljiyudo01.Text = "**"
            Labeljiyudo02.Text = "**"
            Labeljiyudo03.Text = "**"
            Labelbunsan01.Text = "***"
            Labelbunsan02.Text = "***"
            Labelbunsan03.Text = "***"

            Labelichi1.Text = kansokuheikinBar.Value / 10
            Labelichi2.Text = kansokuheikinBar2.Value / 10
            Labelichi3.Text = kansokuheikinBar3.Value / 10
            Labelten1.Text = sampleSu
            Labelten2.Text = sampleSu2
            Labelten3.Text = sampleSu3
            Label148.Text = jiyuDo
            Labelichi01.Text = "***"
            Labelichi02.Text = "***"
            Labelichi03.Text = "***"
            Labelten01.Text = "***"
            Labelten02.Text = "***"
            Labelten03.Text = "***"
            Label149.Text = "***"

            If CheckBox1.Checked = True Then
            End If
            If CheckBox2.Checked = True Then
            End If
            If CheckBox3.Checked = True Then
            End If
        End If

        'RadioButton2は事前分布と事後分布
        If RadioButton2.Checked = True Then

            ' prejiyuDo is only refreshed further down in this block, so this sum uses the value
            ' left by the previous paint, or 0 if RadioButton1 ran last. The sampling loop
            ' recomputes jiyuDo after the refresh.
            jiyuDo = sampleSu + sampleSu2 + sampleSu3 + prejiyuDo

            ' Each combined mean weights the observed and prior means by their counts. For
            ' example, an observed mean of 5 with n=10 and a prior mean of 2 with count 5 give
            ' (50+10)/15 = 4.
            heikin = (kansokuheikin * sampleSu + presamSu * preheikin) / (presamSu + sampleSu)
            heikin2 = (kansokuheikin2 * sampleSu2 + presamSu2 * preheikin2) / (presamSu2 + sampleSu2)
            heikin3 = (kansokuheikin3 * sampleSu3 + presamSu3 * preheikin3) / (presamSu3 + sampleSu3)

            ' ramuda1 adds the prior scale and all observed sums of squares. For each group it
            ' also adds the squared gap between the prior and observed means, times n0*n/(n0+n).
            ' For example, n0=5, n=10 and a gap of 3 add 10/3*9 = 30.
            ramuda1 = maeshaku + hehoWa + hehoWa2 + hehoWa3 + 1 / (1 / presamSu + 1 / sampleSu) * (preheikin - kansokuheikin) * (preheikin - kansokuheikin) +
                 1 / (1 / presamSu2 + 1 / sampleSu2) * (preheikin2 - kansokuheikin2) * (preheikin2 - kansokuheikin2) +
                 1 / (1 / presamSu3 + 1 / sampleSu3) * (preheikin3 - kansokuheikin3) * (preheikin3 - kansokuheikin3)

            LabelmaeHeikin.Text = maeHeikinBar.Value / 10
            LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10
            LabelmaeHeikin3.Text = maeHeikinBar3.Value / 10
            Labelmaeshaku.Text = maeshakuBar.Value
            ' This refresh comes after jiyuDo was set above but before the labels and the loop,
            ' which read the new value.
            prejiyuDo = presamSu + presamSu2 + presamSu3 - 3
            Labelmaeshaku.Text = maeshakuBar.Value
            LabelmaeJ.Text = n01 + n02 + n03 - 3
            Labelheikin1.Text = heikin
            Labelheikin2.Text = heikin2
            Labelheikin3.Text = heikin3
            Labeljiyudo1.Text = sampleSu + sampleSu2 + sampleSu3 + prejiyuDo
            Labeljiyudo2.Text = sampleSu + sampleSu2 + sampleSu3 + prejiyuDo
            Labeljiyudo3.Text = sampleSu + sampleSu2 + sampleSu3 + prejiyuDo


            ' The posterior variance labels divide ramuda1 by the combined count times the total
            ' degrees of freedom. These labels use the freshly updated prejiyuDo.
            Labelbunsan1.Text = ramuda1 / ((n1 + n01) * (sampleSu + sampleSu2 + sampleSu3 + prejiyuDo))
            Labelbunsan2.Text = ramuda1 / ((n2 + n02) * (sampleSu + sampleSu2 + sampleSu3 + prejiyuDo))
            Labelbunsan3.Text = ramuda1 / ((n3 + n03) * (sampleSu + sampleSu2 + sampleSu3 + prejiyuDo))

            Labelheikin01.Text = maeHeikinBar.Value / 10
            Labelheikin02.Text = maeHeikinBar2.Value / 10
            Labelheikin03.Text = maeHeikinBar3.Value / 10
            Labeljiyudo01.Text = n01 + n02 + n03 - 3
            Labeljiyudo02.Text = n01 + n02 + n03 - 3
            Labeljiyudo03.Text = n01 + n02 + n03 - 3
            ' The prior variance labels use the raw maeshaku bar value over the prior count times
            ' the prior degrees of freedom.
            Labelbunsan01.Text = maeshakuBar.Value / (n01 * prejiyuDo)
            Labelbunsan02.Text = maeshakuBar.Value / (n02 * prejiyuDo)
            Labelbunsan03.Text = maeshakuBar.Value / (n03 * prejiyuDo)
            Labelichi1.Text = heikin
            Labelichi2.Text = heikin2
            Labelichi3.Text = heikin3
            ' The displayed counts add the observed and prior counts, for example 10+5 = 15.
            Labelten1.Text = sampleSu + n01
            Labelten2.Text = sampleSu2 + n02
            Labelten3.Text = sampleSu3 + n03
            Label148.Text = sampleSu + sampleSu2 + sampleSu3 + prejiyuDo
            Labelichi01.Text = maeHeikinBar.Value / 10
            Labelichi02.Text = maeHeikinBar2.Value / 10
            Labelichi03.Text = maeHeikinBar3.Value / 10
            Labelten01.Text = n01
            Labelten02.Text = n02
            Labelten03.Text = n03
            Label149.Text = prejiyuDo

            If CheckBox1.Checked = True Then
            End If
            If CheckBox2.Checked = True Then
            End If
            If CheckBox3.Checked = True Then
            End If

            If CheckBox4.Checked = True Then
            End If
            If CheckBox5.Checked = True Then
            End If
            If CheckBox6.Checked = True Then
            End If
        End If

        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        Labelkansokuheikin3.Text = kansokuheikinBar3.Value / 10
        Labelheihouwa.Text = heihouwaBar.Value
        Labelheihouwa2.Text = heihouwaBar2.Value
        Labelheihouwa3.Text = heihouwaBar3.Value
        Label100.Text = Sa
        Label101.Text = ramuda1
        Label104.Text = bb

        ' Each curve gets its own Graphics and Pen: red, blue and orange for the three posterior
        ' curves, and pink, light blue and gold for the three priors. All of them are disposed
        ' after drawing.
        Dim gr1 As Graphics = Me.CreateGraphics
        Dim p1 As New Pen(Color.Pink, 2)
        Dim gr2 As Graphics = Me.CreateGraphics
        Dim p2 As New Pen(Color.LightBlue, 2)
        Dim gr3 As Graphics = Me.CreateGraphics
        Dim p3 As New Pen(Color.Gold, 2)
        Dim gr4 As Graphics = Me.CreateGraphics
        Dim p4 As New Pen(Color.Orange, 2)
        Dim gr5 As Graphics = Me.CreateGraphics
        Dim p5 As New Pen(Color.Red, 2)
        Dim gr6 As Graphics = Me.CreateGraphics
        Dim p6 As New Pen(Color.Blue, 2)

        ' If neither radio button is checked, these defaults stay and the curve arrays keep
        ' whatever an earlier paint left in them.
        maxY1 = 1
        maxY2 = 1
        ' There are 251 samples, and sample i stands for the value 0.8*i + H - 100. For example,
        ' i=125 maps to exactly H.
        For i = 0 To 250

            '↓RadioButton1事後分布HPの事後分布
            If RadioButton1.Checked = True Then
                ' Zeroing the prior peaks and curves here means the scale selection below sees
                ' only the posterior peaks.
                maxY2 = 0
                ' Each peak is the density evaluated at its own location, where the bracketed
                ' factor equals 1. The code computes it once per sample even though it does not
                ' change inside the loop.
                maxY1 = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / sampleSu)) ^ 0.5
                maxZ2 = 0
                maxZ1 = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / sampleSu2)) ^ 0.5
                maxW2 = 0
                maxW1 = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / sampleSu3)) ^ 0.5

                yY2(i) = 0
                zZ2(i) = 0
                wW2(i) = 0

                p1.Width = 0
                p2.Width = 0
                p3.Width = 0

                If CheckBox1.Checked = True Then
                    ' The density is gmGM(ν)/sqrt(ν·π·s) · (1 + (x-m)²/(ν·s))^(-(ν+1)/2), with
                    ' ν=jiyuDo, m as the observed mean and s=ramuda1/sampleSu.
                    yY1(i) = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / sampleSu)) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - kansokuheikin) * (0.8 * i + HScrollBar1.Value - 100 - kansokuheikin) / (jiyuDo * (ramuda1 / sampleSu))) ^ ((-1 * (jiyuDo + 1)) / 2)
                End If
                If CheckBox2.Checked = True Then
                    zZ1(i) = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / sampleSu2)) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - kansokuheikin2) * (0.8 * i + HScrollBar1.Value - 100 - kansokuheikin2) / (jiyuDo * (ramuda1 / sampleSu2))) ^ ((-1 * (jiyuDo + 1)) / 2)
                End If
                If CheckBox3.Checked = True Then
                    wW1(i) = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / sampleSu3)) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - kansokuheikin3) * (0.8 * i + HScrollBar1.Value - 100 - kansokuheikin3) / (jiyuDo * (ramuda1 / sampleSu3))) ^ ((-1 * (jiyuDo + 1)) / 2)
                End If

                ' An unchecked curve is set to 0, which the scaling below maps to the baseline
                ' pixel row 280.
                If CheckBox1.Checked = False Then
                    yY1(i) = 0
                    p5.Width = 0
                End If
                If CheckBox2.Checked = False Then
                    zZ1(i) = 0
                    p6.Width = 0
                End If
                If CheckBox3.Checked = False Then
                    wW1(i) = 0
                    p4.Width = 0
                End If
            End If
            '↑RadioButton1事後分布HPの事後分布
            '---------------------------------------
            '↓RadioButton2事前分布と事後分布
            If RadioButton2.Checked = True Then

                ' The same value is recomputed on every iteration, using the prejiyuDo already
                ' refreshed above.
                jiyuDo = sampleSu + sampleSu2 + sampleSu3 + prejiyuDo

                ' The prior curves use scale maeshaku/(prejiyuDo*presamSu). The posterior curves
                ' use ramuda1/(jiyuDo*(n+n0)).
                maxY2 = gmGM(prejiyuDo) / (prejiyuDo * Math.PI * (maeshaku / (prejiyuDo * presamSu))) ^ 0.5
                maxY1 = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / (jiyuDo * (sampleSu + presamSu)))) ^ 0.5
                maxZ2 = gmGM(prejiyuDo) / (prejiyuDo * Math.PI * (maeshaku / (prejiyuDo * presamSu2))) ^ 0.5
                maxZ1 = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / (jiyuDo * (sampleSu2 + presamSu2)))) ^ 0.5
                maxW2 = gmGM(prejiyuDo) / (prejiyuDo * Math.PI * (maeshaku / (prejiyuDo * presamSu3))) ^ 0.5
                maxW1 = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / (jiyuDo * (sampleSu3 + presamSu3)))) ^ 0.5

                If CheckBox1.Checked = True Then
                    ' Each posterior curve is centred on its combined mean heikin, not on the raw
                    ' observed mean.
                    yY1(i) = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / (jiyuDo * (sampleSu + presamSu)))) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - heikin) * (0.8 * i + HScrollBar1.Value - 100 - heikin) / (jiyuDo * (ramuda1 / (jiyuDo * (sampleSu + presamSu))))) ^ ((-1 * (jiyuDo + 1)) / 2)
                End If
                If CheckBox2.Checked = True Then
                    zZ1(i) = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / (jiyuDo * (sampleSu2 + presamSu2)))) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - heikin2) * (0.8 * i + HScrollBar1.Value - 100 - heikin2) / (jiyuDo * (ramuda1 / (jiyuDo * (sampleSu2 + presamSu2))))) ^ ((-1 * (jiyuDo + 1)) / 2)
                End If
                If CheckBox3.Checked = True Then
                    wW1(i) = gmGM(jiyuDo) / (jiyuDo * Math.PI * (ramuda1 / (jiyuDo * (sampleSu3 + presamSu3)))) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - heikin3) * (0.8 * i + HScrollBar1.Value - 100 - heikin3) / (jiyuDo * (ramuda1 / (jiyuDo * (sampleSu3 + presamSu3))))) ^ ((-1 * (jiyuDo + 1)) / 2)
                End If

                '事前分布
                If CheckBox4.Checked = True Then
                    ' Each prior curve uses prejiyuDo degrees of freedom and is centred on the
                    ' prior mean from the bar.
                    yY2(i) = gmGM(prejiyuDo) / (prejiyuDo * Math.PI * (maeshaku / (prejiyuDo * presamSu))) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - preheikin) * (0.8 * i + HScrollBar1.Value - 100 - preheikin) / (prejiyuDo * (maeshaku / (prejiyuDo * presamSu)))) ^ ((-1 * (prejiyuDo + 1)) / 2)
                End If
                If CheckBox5.Checked = True Then
                    zZ2(i) = gmGM(prejiyuDo) / (prejiyuDo * Math.PI * (maeshaku / (prejiyuDo * presamSu2))) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - preheikin2) * (0.8 * i + HScrollBar1.Value - 100 - preheikin2) / (prejiyuDo * (maeshaku / (prejiyuDo * presamSu2)))) ^ ((-1 * (prejiyuDo + 1)) / 2)
                End If
                If CheckBox6.Checked = True Then
                    wW2(i) = gmGM(prejiyuDo) / (prejiyuDo * Math.PI * (maeshaku / (prejiyuDo * presamSu3))) ^ 0.5 * (1 + (0.8 * i + HScrollBar1.Value - 100 - preheikin3) * (0.8 * i + HScrollBar1.Value - 100 - preheikin3) / (prejiyuDo * (maeshaku / (prejiyuDo * presamSu3)))) ^ ((-1 * (prejiyuDo + 1)) / 2)
                End If

                If CheckBox1.Checked = False Then
                    yY1(i) = 0
                    p5.Width = 0
                End If
                If CheckBox2.Checked = False Then
                    zZ1(i) = 0
                    p6.Width = 0
                End If
                If CheckBox3.Checked = False Then
                    wW1(i) = 0
                    p4.Width = 0
                End If
                If CheckBox4.Checked = False Then
                    yY2(i) = 0
                    p1.Width = 0
                End If
                If CheckBox5.Checked = False Then
                    zZ2(i) = 0
                    p2.Width = 0
                End If
                If CheckBox6.Checked = False Then
                    wW2(i) = 0
                    p3.Width = 0
                End If
            End If
            '↑RadioButton2事前分布と事後分布
            '---------------------------------------

            X1(i) = 2 * i + 500
            ' Both X arrays map sample i to the same pixel column, 500 + 2i, which spans 500 to
            ' 1000.
            X2(i) = 2 * i + 500

            ' Only the block whose peak is the largest of the six scales all curves. That tallest
            ' peak reaches pixel row 30, a zero value sits at row 280, and half the peak lands at
            ' 310-(125+30) = 155. On a tie, several blocks run and produce the same result.
            If maxY1 >= maxY2 And maxY1 >= maxZ1 And maxY1 >= maxZ2 And maxY1 >= maxW1 And maxY1 >= maxW2 Then
                Y1(i) = CInt(yY1(i) / maxY1 * 250) + 30
                Y1(i) = 310 - Y1(i)

                Y2(i) = CInt(yY2(i) / maxY1 * 250) + 30
                Y2(i) = 310 - Y2(i)

                Z1(i) = CInt(zZ1(i) / maxY1 * 250) + 30
                Z1(i) = 310 - Z1(i)

                Z2(i) = CInt(zZ2(i) / maxY1 * 250) + 30
                Z2(i) = 310 - Z2(i)

                w1(i) = CInt(wW1(i) / maxY1 * 250) + 30
                w1(i) = 310 - w1(i)

                w2(i) = CInt(wW2(i) / maxY1 * 250) + 30
                w2(i) = 310 - w2(i)

            End If

            '---------------------------------------

            If maxY2 >= maxY1 And maxY2 >= maxZ1 And maxY2 >= maxZ2 And maxY2 >= maxW1 And maxY2 >= maxW2 Then
                Y1(i) = CInt(yY1(i) / maxY2 * 250) + 30
                Y1(i) = 310 - Y1(i)

                Y2(i) = CInt(yY2(i) / maxY2 * 250) + 30
                Y2(i) = 310 - Y2(i)

                Z1(i) = CInt(zZ1(i) / maxY2 * 250) + 30
                Z1(i) = 310 - Z1(i)

                Z2(i) = CInt(zZ2(i) / maxY2 * 250) + 30
                Z2(i) = 310 - Z2(i)

                w1(i) = CInt(wW1(i) / maxY2 * 250) + 30
                w1(i) = 310 - w1(i)

                w2(i) = CInt(wW2(i) / maxY2 * 250) + 30
                w2(i) = 310 - w2(i)
            End If

            '---------------------------------------

            If maxZ1 >= maxY1 And maxZ1 >= maxY2 And maxZ1 >= maxZ2 And maxZ1 >= maxW1 And maxZ1 >= maxW2 Then
                Y1(i) = CInt(yY1(i) / maxZ1 * 250) + 30
                Y1(i) = 310 - Y1(i)

                Y2(i) = CInt(yY2(i) / maxZ1 * 250) + 30
                Y2(i) = 310 - Y2(i)

                Z1(i) = CInt(zZ1(i) / maxZ1 * 250) + 30
                Z1(i) = 310 - Z1(i)

                Z2(i) = CInt(zZ2(i) / maxZ1 * 250) + 30
                Z2(i) = 310 - Z2(i)

                w1(i) = CInt(wW1(i) / maxZ1 * 250) + 30
                w1(i) = 310 - w1(i)

                w2(i) = CInt(wW2(i) / maxZ1 * 250) + 30
                w2(i) = 310 - w2(i)
            End If

            '---------------------------------------

            If maxZ2 >= maxY1 And maxZ2 >= maxY2 And maxZ2 >= maxZ1 And maxZ2 >= maxW1 And maxZ2 >= maxW2 Then
                Y1(i) = CInt(yY1(i) / maxZ2 * 250) + 30
                Y1(i) = 310 - Y1(i)

                Y2(i) = CInt(yY2(i) / maxZ2 * 250) + 30
                Y2(i) = 310 - Y2(i)

                Z1(i) = CInt(zZ1(i) / maxZ2 * 250) + 30
                Z1(i) = 310 - Z1(i)

                Z2(i) = CInt(zZ2(i) / maxZ2 * 250) + 30
                Z2(i) = 310 - Z2(i)

                w1(i) = CInt(wW1(i) / maxZ2 * 250) + 30
                w1(i) = 310 - w1(i)

                w2(i) = CInt(wW2(i) / maxZ2 * 250) + 30
                w2(i) = 310 - w2(i)
            End If

            '---------------------------------------
            If maxW1 >= maxY1 And maxW1 >= maxY2 And maxW1 >= maxZ1 And maxW1 >= maxZ2 And maxW1 >= maxW2 Then
                Y1(i) = CInt(yY1(i) / maxW1 * 250) + 30
                Y1(i) = 310 - Y1(i)

                Y2(i) = CInt(yY2(i) / maxW1 * 250) + 30
                Y2(i) = 310 - Y2(i)

                Z1(i) = CInt(zZ1(i) / maxW1 * 250) + 30
                Z1(i) = 310 - Z1(i)

                Z2(i) = CInt(zZ2(i) / maxW1 * 250) + 30
                Z2(i) = 310 - Z2(i)

                w1(i) = CInt(wW1(i) / maxW1 * 250) + 30
                w1(i) = 310 - w1(i)

                w2(i) = CInt(wW2(i) / maxW1 * 250) + 30
                w2(i) = 310 - w2(i)
            End If

            '---------------------------------------
            If maxW2 >= maxY1 And maxW2 >= maxY2 And maxW2 >= maxZ1 And maxW2 >= maxZ2 And maxW2 >= maxW1 Then
                Y1(i) = CInt(yY1(i) / maxW2 * 250) + 30
                Y1(i) = 310 - Y1(i)

                Y2(i) = CInt(yY2(i) / maxW2 * 250) + 30
                Y2(i) = 310 - Y2(i)

                Z1(i) = CInt(zZ1(i) / maxW2 * 250) + 30
                Z1(i) = 310 - Z1(i)

                Z2(i) = CInt(zZ2(i) / maxW2 * 250) + 30
                Z2(i) = 310 - Z2(i)

                w1(i) = CInt(wW1(i) / maxW2 * 250) + 30
                w1(i) = 310 - w1(i)

                w2(i) = CInt(wW2(i) / maxW2 * 250) + 30
                w2(i) = 310 - w2(i)
            End If

            ' A zero-length line at every sample marks the individual points before the connecting
            ' segments are drawn.
            gr5.DrawLine(p5, X1(i), Y1(i), X1(i), Y1(i))
            gr6.DrawLine(p6, X2(i), Z1(i), X2(i), Z1(i))
            gr4.DrawLine(p4, X2(i), w1(i), X2(i), w1(i))

            gr1.DrawLine(p1, X1(i), Y2(i), X1(i), Y2(i))
            gr2.DrawLine(p2, X2(i), Z2(i), X2(i), Z2(i))
            gr3.DrawLine(p3, X1(i), w2(i), X1(i), w2(i))

        Next i

        For i = 0 To 249
            ' Each segment joins sample i to sample i+1, so the loop stops at 249 to stay within
            ' index 250.
            gr5.DrawLine(p5, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            gr6.DrawLine(p6, X2(i), Z1(i), X2(i + 1), Z1(i + 1))
            gr4.DrawLine(p4, X2(i), w1(i), X2(i + 1), w1(i + 1))

            gr1.DrawLine(p1, X1(i), Y2(i), X1(i + 1), Y2(i + 1))
            gr2.DrawLine(p2, X2(i), Z2(i), X2(i + 1), Z2(i + 1))
            gr3.DrawLine(p3, X1(i), w2(i), X1(i + 1), w2(i + 1))
        Next i
        ' The Graphics objects came from CreateGraphics, so this handler disposes them itself,
        ' along with the pens.
        gr1.Dispose() : gr2.Dispose() : gr3.Dispose() : gr4.Dispose() : gr5.Dispose() : gr6.Dispose()
        p1.Dispose() : p2.Dispose() : p3.Dispose() : p4.Dispose() : p5.Dispose() : p6.Dispose()

        LabelKakushin.Text = Label100.Text
        LabelKakushin2.Text = t(bb) * ramuda1 ^ 0.5
        LabelmaeKakushin.Text = Label105.Text
        ' The TrackBar positions are sample indices converted to values the same way as the
        ' curve's x. For example, index 125 with H=50 gives 100-100+50 = 50.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label200.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label201.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label202.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label203.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label204.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label205.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label206.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label207.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label208.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label209.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label210.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label211.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        ' The areas are class-level fields, so they are reset before every new sum.
        jigoMenseki = 0
        jizenMenseki = 0
        jigoMenseki2 = 0
        jizenMenseki2 = 0
        jigoMenseki3 = 0
        jizenMenseki3 = 0

        '下限から上限までの面積
        Dim j As Integer
        If RadioButton1.Checked = True Then
            ' The area between the bounds is a Riemann sum with step 0.8 over the stored density
            ' samples. Both TrackBar values must lie in 0..250 to index the arrays. If the lower
            ' bound exceeds the upper bound, the loop does not run and the areas stay 0.
            For j = TrackBarKagen.Value To TrackBarJogen.Value
                jigoMenseki += 0.8 * yY1(j)
                jigoMenseki2 += 0.8 * zZ1(j)
                jigoMenseki3 += 0.8 * wW1(j)
            Next j
            Labelpost.Text = Math.Round(jigoMenseki, 4)
            probValue.Text = "***"
            Labelpost2.Text = Math.Round(jigoMenseki2, 4)
            probValue2.Text = "***"
            Labelpost3.Text = Math.Round(jigoMenseki3, 4)
            probValue3.Text = "***"

            ' An unchecked curve's area is replaced by asterisks rather than shown as 0.
            If CheckBox1.Checked = False Then
                Labelpost.Text = "***"
            End If
            If CheckBox2.Checked = False Then
                Labelpost2.Text = "***"
            End If
            If CheckBox3.Checked = False Then
                Labelpost3.Text = "***"
            End If
        End If

        If RadioButton2.Checked = True Then
            ' In this mode the prior areas are summed over the same index range alongside the
            ' posterior areas.
            For j = TrackBarKagen.Value To TrackBarJogen.Value
                jigoMenseki += 0.8 * yY1(j)
                jizenMenseki += 0.8 * yY2(j)
                jigoMenseki2 += 0.8 * zZ1(j)
                jizenMenseki2 += 0.8 * zZ2(j)
                jigoMenseki3 += 0.8 * wW1(j)
                jizenMenseki3 += 0.8 * wW2(j)
            Next j
            Labelpost.Text = Math.Round(jigoMenseki, 4)
            probValue.Text = Math.Round(jizenMenseki, 4)
            Labelpost2.Text = Math.Round(jigoMenseki2, 4)
            probValue2.Text = Math.Round(jizenMenseki2, 4)
            Labelpost3.Text = Math.Round(jigoMenseki3, 4)
            probValue3.Text = Math.Round(jizenMenseki3, 4)

            If CheckBox1.Checked = False Then
                Labelpost.Text = "***"
            End If
            If CheckBox2.Checked = False Then
                Labelpost2.Text = "***"
            End If
            If CheckBox3.Checked = False Then
                Labelpost3.Text = "***"
            End If
            ' The prior area labels follow check boxes 4 to 6, just as the posterior labels follow
            ' check boxes 1 to 3.
            If CheckBox4.Checked = False Then
                probValue.Text = "***"
            End If
            If CheckBox5.Checked = False Then
                probValue2.Text = "***"
            End If
            If CheckBox6.Checked = False Then
                probValue3.Text = "***"
            End If
        End If


    End Sub

End Class
