' Recomputes and redraws a two-sample comparison of means on every repaint. The Paint handler
' reads all sliders, spin boxes and radio buttons, derives a location Sa, a scale ramuda1 and a
' degrees-of-freedom value bb, fills the result labels and draws the curves straight onto the
' form. Most input handlers only call Me.Refresh, which repaints at once, so the form's fields are
' rewritten from the controls on each repaint rather than kept between events. RadioButton1
' selects the branch with no prior sample. Otherwise, prior counts, means and sums of squares are
' folded in, and a second prior-only curve and probability are produced. The two range trackbars
' bound a sum over the curve's grid that gives the shown probabilities, and the remaining handlers
' reset the inputs, open the manual and print a screen copy of the form.
Imports System.ComponentModel

Partial Public Class Form7
    Inherits System.Windows.Forms.Form


    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form's KeyPress handler see keys typed into any child control before
        ' that control gets them.
        Me.KeyPreview = True

    End Sub
    Private an As String
    Private Sub Form7_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Typed characters accumulate in an for as long as the form lives, and nothing here clears
        ' it.
        an += e.KeyChar
        If an.Length >= 5 Then
            an = an
        End If
        Dim bo As Boolean
        bo = (an.Length = 5 And an = "syvovio")
    End Sub

    ''' <summary>
    ''' Runs on every repaint, including each Me.Refresh from the input handlers, and rebuilds all
    ''' results from the current control values.
    ''' </summary>
    Private Sub 周辺事後平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The three labels show the visible x-range, HScrollBar1.Value minus and plus 100; for
        ' example, 30 gives -70, 30 and 130.
        Labelmid.Text = HScrollBar1.Value
        Labelleft.Text = HScrollBar1.Value - 100
        Labelright.Text = HScrollBar1.Value + 100
        ' All four mean sliders share a window of 2000 steps in tenths, shifted by HScrollBar2.
        ' With HScrollBar2 at 5 the range is -950..1050, which is -95.0..105.0 after the division
        ' by 10 below.
        kansokuheikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        kansokuheikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar2.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar2.Maximum = 1000 + HScrollBar2.Value * 10
        '単位=0.1

        preheikin = maeHeikinBar.Value / 10
        preheikin2 = maeHeikinBar2.Value / 10

        '前回の標本数、自由度
        presamSu = NumericUpDown3.Value
        presamSu2 = NumericUpDown2.Value
        prejiyuDo = presamSu + presamSu2 - 2


        '前回の柵
        maeshaku = maeshakuBar.Value
        maeshaku2 = maeshakuBar2.Value

        '標本数、自由度
        sampleSu = NumericUpDown1.Value
        sampleSu2 = NumericUpDown4.Value

        '標本平均（観測平均　観測平均）
        kansokuheikin = kansokuheikinBar.Value / 10
        kansokuheikin2 = kansokuheikinBar2.Value / 10

        '標本柵和
        hehoWa = heihouwaBar.Value
        hehoWa2 = heihouwaBar2.Value

        '問題用変数
        n = NumericUpDown1.Value
        nn = NumericUpDown4.Value

        '両方無情報
        If RadioButton1.Checked = True Then
            presamSu = 0
            presamSu2 = 0
            jiyuDo = sampleSu + sampleSu2 - 2
            Sa = kansokuheikin - kansokuheikin2
            ramuda1 = (hehoWa / sampleSu) + (hehoWa2 / sampleSu2)
            LabelmaeHeikin.Text = "****"
            LabelmaeHeikin2.Text = "****"
            probValue.Text = "***"
            LabelmaeJ.Text = "***"
            LabelmaeJ2.Text = "***"
            Label105.Text = "***"
            Label106.Text = "***"
            Label109.Text = "***"
            Labelmaeshaku.Text = "***"
            Labelmaeshaku2.Text = "***"
            LabelmaeKakushin2.Text = "***"

            ' cos2 is the second sample's share of the combined scale, so cos2 + sin2 = 1. f1 and
            ' f2 weight size-dependent ratios by these shares, and their denominators become zero
            ' for a sample size of 3 or 5.
            cos2 = (hehoWa2 / sampleSu2) / ((hehoWa / sampleSu) + (hehoWa2 / sampleSu2))
            sin2 = 1 - cos2
            f1 = ((sampleSu2 - 1) / (sampleSu2 - 3)) * cos2 + ((sampleSu - 1) / (sampleSu - 3)) * sin2
            f2 = ((sampleSu2 - 1) * (sampleSu2 - 1) / ((sampleSu2 - 3) * (sampleSu2 - 3) * (sampleSu2 - 5))) * cos2 * cos2 + ((sampleSu - 1) * (sampleSu - 1) / ((sampleSu - 3) * (sampleSu - 3) * (sampleSu - 5))) * sin2 * sin2
            ' Example: n1 = n2 = 7 with both sums 100 gives cos2 = 0.5, f1 = 1.5 and f2 = 0.5625.
            ' So b = 4 + 2.25/0.5625 = 8 and a = 0.75 * 1.5 = 1.125.
            b = 4 + (f1 * f1) / f2
            a = ((b - 2) / b) * f1
            ' The scale is multiplied by a squared, which is 28.571 * 1.265625 = 36.16 in the
            ' example above. b is copied into bb and serves as the plotted curve's degrees of
            ' freedom.
            ramuda1 = (a * a) * ramuda1


            ''空欄用検関数
            bb = b
            Label300a.Text = a
            Label300b.Text = bb
            Labelcos2.Text = cos2
            Labelsin2.Text = sin2
            Labelf1.Text = f1
            Labelf2.Text = f2

            Labelaaa.Text = a
            Labelbbb.Text = b


            ''無情報ない二標本の共役前表
        Else


            jiyuDo = sampleSu + sampleSu2 + prejiyuDo

            ' Each posterior mean is the count-weighted average of the prior and observed means.
            ' For example, prior count 5 with mean 0 and sample count 5 with observed mean 2 give
            ' (2*5 + 5*0)/10 = 1.
            heikin = ((kansokuheikin * sampleSu) + (presamSu * preheikin)) / (presamSu + sampleSu)
            heikin2 = ((kansokuheikin2 * sampleSu2) + (presamSu2 * preheikin2)) / (presamSu2 + sampleSu2)
            Sa = (heikin - heikin2)


            ' Each posterior sum of squares adds the prior and observed sums plus
            ' n0*n*(x̄-m0)²/(n0+n), the part due to the gap between the prior and observed means.
            ' In the example above that term is 5*5*4/10 = 10.
            ramuda11 = ((maeshaku + hehoWa) + (((presamSu * sampleSu) * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (presamSu + sampleSu)))
            ramuda12 = ((maeshaku2 + hehoWa2) + (((presamSu2 * sampleSu2) * (kansokuheikin2 - preheikin2) * (kansokuheikin2 - preheikin2)) / (presamSu2 + sampleSu2)))
            ' The combined scale divides each posterior sum by its pooled count n + n0, the same
            ' form as the no-prior scale.
            ramuda1 = (ramuda11 / (sampleSu + presamSu)) + (ramuda12 / (sampleSu2 + presamSu2))

            ' This value is replaced at the end of the prior-only block below. Both versions use
            ' the prior sums over the prior counts alone.
            preramuda1 = (maeshaku / presamSu) + (maeshaku2 / presamSu2)


            LabelmaeHeikin.Text = maeHeikinBar.Value / 10
            LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10

            maeJ = presamSu - 1
            maeJ2 = presamSu2 - 1

            LabelmaeJ.Text = maeJ
            LabelmaeJ2.Text = maeJ2

            Label105.Text = Math.Round(preheikin - preheikin2, 4)

            Labelmaeshaku.Text = maeshakuBar.Value
            Labelmaeshaku2.Text = maeshakuBar2.Value

            ' The prior-only curve repeats the cos2, f1, f2, b, a steps on prior counts and sums
            ' alone. It gives location preheikin - preheikin2, degrees of freedom pb and scale pa²
            ' times the prior scale, and prior counts of 3 or 5 make a denominator zero.
            precos2 = (maeshaku2 / presamSu2) / ((maeshaku / presamSu) + (maeshaku2 / presamSu2))
            presin2 = 1 - precos2
            pref1 = ((presamSu2 - 1) / (presamSu2 - 3)) * precos2 + ((presamSu - 1) / (presamSu - 3)) * presin2
            pref2 = ((presamSu2 - 1) * (presamSu2 - 1) / ((presamSu2 - 3) * (presamSu2 - 3) * (presamSu2 - 5))) * precos2 * precos2 + ((presamSu - 1) * (presamSu - 1) / ((presamSu - 3) * (presamSu - 3) * (presamSu - 5))) * presin2 * presin2
            pb = 4 + (pref1 * pref1) / pref2
            pa = ((pb - 2) / pb) * pref1
            preramuda1 = (pa * pa) * ((maeshaku / presamSu) + (maeshaku2 / presamSu2))

            Label106.Text = Math.Round(preramuda1, 4)


            pbb = pb
            Label109.Text = pbb

            ' The posterior repeats the same steps with pooled counts n + n0 and the posterior
            ' sums in place of the sample-only values.
            cos2 = (ramuda12 / (sampleSu2 + presamSu2)) / ((ramuda11 / (sampleSu + presamSu)) + (ramuda12 / (sampleSu2 + presamSu2)))
            sin2 = 1 - cos2
            f1 = ((sampleSu2 + presamSu2 - 1) / (sampleSu2 + presamSu2 - 3)) * cos2 + ((sampleSu + presamSu - 1) / (sampleSu + presamSu - 3)) * sin2
            f2 = ((sampleSu2 + presamSu2 - 1) * (sampleSu2 + presamSu2 - 1) / ((sampleSu2 + presamSu2 - 3) * (sampleSu2 + presamSu2 - 3) * (sampleSu2 + presamSu2 - 5))) * cos2 * cos2 + ((sampleSu + presamSu - 1) * (sampleSu + presamSu - 1) / ((sampleSu + presamSu - 3) * (sampleSu + presamSu - 3) * (sampleSu + presamSu - 5))) * sin2 * sin2
            b = 4 + (f1 * f1) / f2
            a = ((b - 2) / b) * f1
            ramuda1 = (a * a) * ramuda1

            '空欄用検定関数
            bb = b
            Label300a.Text = a
            Label300b.Text = bb
            ' Shown value is t(pbb) times the square root of the prior scale, and the posterior
            ' counterpart is computed the same way after the plot.
            LabelmaeKakushin2.Text = Math.Round(t(pbb) * preramuda1 ^ 0.5, 4)

            Labelprecos2.Text = precos2
            Labelpresin2.Text = presin2
            Labelpref1.Text = pref1
            Labelpref2.Text = pref2
            Labelpa.Text = pa
            Labelpb.Text = pb

            Labelcos2.Text = cos2
            Labelsin2.Text = sin2
            Labelf1.Text = f1
            Labelf2.Text = f2

            Labelaaa.Text = a
            Labelbbb.Text = b

        End If

        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelheihouwa.Text = heihouwaBar.Value

        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        Labelheihouwa2.Text = heihouwaBar2.Value


        '出力欄
        Label100.Text = Math.Round(Sa, 4)
        Label101.Text = Math.Round(ramuda1, 4)
        Label104.Text = bb

        ' Curves are drawn through CreateGraphics straight onto the form rather than through
        ' e.Graphics, red for the posterior and blue for the prior.
        Dim g As Graphics = CreateGraphics()
        Dim p As Pen = New Pen(Color.Red, 2)
        Dim g2 As Graphics = CreateGraphics()
        Dim p2 As Pen = New Pen(Color.Blue, 2)

        Dim g3 As Graphics = CreateGraphics()
        Dim p3 As Pen = New Pen(Color.Red, 2)
        Dim g4 As Graphics = CreateGraphics()
        Dim p4 As Pen = New Pen(Color.Blue, 2)

        ' maxY1 and maxY2 are reset on each paint and end up as the peak heights of the two
        ' curves, that is, the density's leading factor at the curve's centre.
        maxY1 = 1
        maxY2 = 1

        ' The 251 grid points map index i to x = 0.8*i + HScrollBar1.Value - 100 and to pixel 2*i
        ' + 450. So i = 125 with HScrollBar1 at 0 is x = 0 at pixel 700, and the grid spans
        ' exactly the x-range shown in the labels.
        For i = 0 To 250
            If RadioButton1.Checked = True Then
                yY2(i) = 0
                ' The expression has the form of a Student t density centred on Sa with bb degrees
                ' of freedom and squared scale ramuda1, with its leading factor taken from
                ' gmGM(bb). In no-prior mode the blue curve is held at zero and its pen width is
                ' set to 0.
                yY1(i) = ((gmGM(bb) / ((bb * Math.PI * ramuda1) ^ 0.5)) * ((1 + (((0.4 * 2 * i) + HScrollBar1.Value - 100 - Sa) * ((0.4 * 2 * i) + HScrollBar1.Value - 100 - Sa)) / (bb * ramuda1))) ^ (-1 * (bb + 1) / 2))
                maxY2 = 0
                maxY1 = (gmGM(bb) / ((bb * Math.PI * ramuda1) ^ 0.5))
                p2.Width = 0
            Else
                ' Same density form for the prior, centred on the prior mean difference and using
                ' pbb and preramuda1.
                yY2(i) = ((gmGM(pbb) / ((pbb * Math.PI * preramuda1) ^ 0.5)) * ((1 + (((0.4 * 2 * i) + HScrollBar1.Value - 100 - (preheikin - preheikin2)) * ((0.4 * 2 * i) + HScrollBar1.Value - 100 - (preheikin - preheikin2))) / (pbb * preramuda1)) ^ (-1 * (pbb + 1) / 2)))
                yY1(i) = ((gmGM(bb) / ((bb * Math.PI * ramuda1) ^ 0.5)) * ((1 + (((0.4 * 2 * i) + HScrollBar1.Value - 100 - Sa) * ((0.4 * 2 * i) + HScrollBar1.Value - 100 - Sa)) / (bb * ramuda1)) ^ (-1 * (bb + 1) / 2)))
                maxY2 = (gmGM(pbb) / ((pbb * Math.PI * preramuda1) ^ 0.5))
                maxY1 = (gmGM(bb) / ((bb * Math.PI * ramuda1) ^ 0.5))
            End If

            X1(i) = 2 * i + 450
            X2(i) = 2 * i + 450

            ' Both curves are divided by the taller peak so they share one vertical scale. Height
            ' 0 lands on pixel row 300 and the peak on row 50; for example, yY1 = maxY1 gives 350
            ' - (250 + 50) = 50.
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


            ' Zero-length lines mark each grid point. The next loop joins neighbours into 250
            ' segments, reading index i + 1 up to 250.
            g2.DrawLine(p2, X2(i), Y2(i), X2(i), Y2(i))
            g.DrawLine(p, X1(i), Y1(i), X1(i), Y1(i))

        Next i
        For i = 0 To 249

            g.DrawLine(p, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            g2.DrawLine(p2, X2(i), Y2(i), X2(i + 1), Y2(i + 1))

        Next i
        p.Dispose()
        p2.Dispose()
        p3.Dispose()
        p4.Dispose()
        g.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()

        LabelKakushin.Text = Label100.Text
        LabelKakushin2.Text = Math.Round(t(bb) * ramuda1 ^ 0.5, 4)
        LabelmaeKakushin.Text = Label105.Text


        ' Trackbar positions use the same grid as the curve, x = 0.8*value - 100 +
        ' HScrollBar1.Value. So positions 0 and 250 at scroll 0 read -100 and 100, the reset
        ' values.
        LabelJogen.Text = Math.Round(((TrackBarJogen.Value) * 0.8 - 100 + HScrollBar1.Value), 2)
        LabelKagen.Text = Math.Round(((TrackBarKagen.Value) * 0.8 - 100 + HScrollBar1.Value), 2)

        Label200.Text = Math.Round(((TrackBarJogen.Value) * 0.8 - 100 + HScrollBar1.Value), 2)
        Label201.Text = Math.Round(((TrackBarKagen.Value) * 0.8 - 100 + HScrollBar1.Value), 2)

        Label202.Text = Math.Round(((TrackBarJogen.Value) * 0.8 - 100 + HScrollBar1.Value), 2)
        Label203.Text = Math.Round(((TrackBarKagen.Value) * 0.8 - 100 + HScrollBar1.Value), 2)

        '事後事前確率
        Dim k As Integer
        Dim pp As Double = 0
        Dim pp2 As Double = 0
        ' The probability over the marked interval is a sum over grid points from the lower to the
        ' upper trackbar, both ends included. Each point's density is weighted by the grid spacing
        ' 0.8, and equal positions give one term. pp uses the posterior curve and pp2 the prior
        ' one.
        For k = TrackBarKagen.Value To TrackBarJogen.Value
            pp += 0.8 * (gmGM(bb) / ((bb * Math.PI * ramuda1) ^ 0.5)) * ((1 + (((0.4 * 2 * k) + HScrollBar1.Value - 100 - Sa) * ((0.4 * 2 * k) + HScrollBar1.Value - 100 - Sa)) / (bb * ramuda1)) ^ (-1 * (bb + 1) / 2))
            pp2 += 0.8 * (gmGM(pbb) / ((pbb * Math.PI * preramuda1) ^ 0.5)) * ((1 + (((0.4 * 2 * k) + HScrollBar1.Value - 100 - (preheikin - preheikin2)) * ((0.4 * 2 * k) + HScrollBar1.Value - 100 - (preheikin - preheikin2))) / (pbb * preramuda1)) ^ (-1 * (pbb + 1) / 2))
        Next

        Labelpost.Text = Math.Round(pp, 4)
        ' The prior probability is shown only when a prior is in use.
        If RadioButton1.Checked = False Then
            probValue.Text = Math.Round(pp2, 4)
        Else
            probValue.Text = "***"

        End If

    End Sub

    ''' <summary>
    ''' Refresh invalidates and repaints at once, so the Paint handler above recomputes every result
    ''' from the current inputs. Most input handlers below do only this.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub maeHeikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub maebunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Me.Refresh()

    End Sub
    Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub maeshakuBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar2.ValueChanged

        Me.Refresh()

    End Sub
    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar.ValueChanged

        Me.Refresh()

    End Sub


    Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar.ValueChanged

        Me.Refresh()


    End Sub

    Private Sub Form7_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' The manual file is checked first, so a missing file ends with a message box before
    ''' Process.Start is reached.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' The manual is looked up in the program folder.
        If System.IO.File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Exit Sub
        End If
        System.Diagnostics.Process.Start(ManualPath)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Me.Close()

    End Sub

    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click

        versionD.ShowDialog()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' The message explains that curve heights are scaled to fit, that results are rounded, and
        ' that the probabilities come from numerical integration.
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr &
        "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr &
        "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr &
        "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub Label38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label38.Click

    End Sub

    ''' <summary>
    ''' Both handlers reposition both markers, so either event gives the same layout.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        ' The marker's x-position, 450 + 2*value, matches the curve's pixel mapping, so a marker
        ' sits over grid point value; for example, 250 puts it at 950, the right end.
        PanelKagen.Location = New Point(450 + (TrackBarKagen.Value * 2), 50)
        PanelJogen.Location = New Point(450 + (TrackBarJogen.Value * 2), 50)

    End Sub

    Private Sub TrackBarKagen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New Point(450 + (TrackBarJogen.Value * 2), 50)
        PanelKagen.Location = New Point(450 + (TrackBarKagen.Value * 2), 50)

    End Sub
    ''' <summary>
    ''' Scroll fires for user moves. Dragging the upper bound to or below the lower one pushes the
    ''' lower one along with it, keeping the probability interval non-empty.
    ''' </summary>
    Private Sub TrackBarJogen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    ''' <summary>
    ''' Mirror rule: pushing the lower bound to or past the upper one drags the upper along. That
    ''' Value change fires the other trackbar's ValueChanged, which repaints and moves its marker.
    ''' </summary>
    Private Sub TrackBarKagen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If

    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar2.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub heihouwaBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar2.ValueChanged

        Me.Refresh()

    End Sub
    Private Sub maeHeikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar2.ValueChanged

        Me.Refresh()

    End Sub
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        Me.Refresh()

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        Me.Refresh()

    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' 初期表示: puts the inputs back to the designer's values.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' HScrollBar2 goes back first, so the later repaints already use the -1000..1000 bar ranges.
        HScrollBar1.Value = 0
        HScrollBar2.Value = 0
        ' Each assignment that changes a control fires its change handler and so a full repaint.
        ' Labels set directly here are overwritten by any repaint that follows them.
        RadioButton1.Checked = True
        NumericUpDown1.Value = 5
        NumericUpDown2.Value = 5
        NumericUpDown3.Value = 5
        NumericUpDown4.Value = 5

        LabelmaeHeikin.Text = "****"
        LabelmaeHeikin2.Text = "****"
        Labelkansokuheikin.Text = 0
        Labelkansokuheikin2.Text = 0
        Labelheihouwa.Text = 100
        Labelheihouwa2.Text = 100

        ' A TrackBar rejects a Value outside its current range, so the range is set first.
        maeHeikinBar.Minimum = -1000
        maeHeikinBar.Maximum = 1000
        maeHeikinBar.Value = 0
        maeHeikinBar2.Minimum = -1000
        maeHeikinBar2.Maximum = 1000
        maeHeikinBar2.Value = 0
        maeshakuBar.Value = 100
        maeshakuBar2.Value = 100
        kansokuheikinBar.Minimum = -1000
        kansokuheikinBar.Maximum = 1000
        kansokuheikinBar.Value = 0
        kansokuheikinBar2.Minimum = -1000
        kansokuheikinBar2.Maximum = 1000
        kansokuheikinBar2.Value = 0
        heihouwaBar.Value = 100
        heihouwaBar2.Value = 100

        ' These texts match the mapping used in Paint for trackbar positions 250 and 0 at scroll
        ' 0.
        LabelJogen.Text = 100
        LabelKagen.Text = -100
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0

        Label200.Text = 100
        Label201.Text = -100
        Label202.Text = 100
        Label203.Text = -100

        probValue.Text = "***"
    End Sub

    Public Sub PrintForm(frm As Form)
        ' The form is captured before the print dialog opens, so the dialog itself is not in the
        ' screen copy.
        memoryImage = CaptureControl(frm)
        Dim pd As New System.Drawing.Printing.PrintDocument()
        ' Each call gets a new PrintDocument with the handler attached, so handlers do not pile up
        ' across prints. The handler draws the captured image held in memoryImage.
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        Dim ppd As New PrintDialog()
        ppd.Document = pd
        Try
            If ppd.ShowDialog() = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            ' Print returns after the last page, so the capture is released only after use.
            memoryImage.Dispose()
            pd.Dispose()
            ppd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns a new bitmap holding a copy of the control's client area as it is on screen.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        ' The copy is taken from the control's screen device context with BitBlt and SRCCOPY, so
        ' anything overlapping the control on screen is copied too. The caller owns the returned
        ' bitmap, which PrintForm disposes.
        Dim g As Graphics = ctrl.CreateGraphics()
        ' Creating the bitmap from g gives it the screen's resolution.
        Dim b As Bitmap = New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        Dim mg As Graphics = Graphics.FromImage(b)
        ' Both device contexts are released before either Graphics is disposed.
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = mg.GetHdc()
        BitBlt(dc2, 0, 0, b.Width, b.Height, dc1, 0, 0, SRCCOPY)
        g.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
        mg.Dispose()
        g.Dispose()
        Return b
    End Function

    ''' <summary>
    ''' Each page shows the captured image at three quarters of its size, 0.35 inch from the corner.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Example: an 800 x 600 capture prints at 600 x 450 in page units. HasMorePages stays
        ' False, so there is one page.
        Dim w As Int32 = memoryImage.Width
        Dim h As Int32 = memoryImage.Height
        w = CInt(w * 0.75)
        h = CInt(h * 0.75)
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub

    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any runtime error in PrintForm ends the click with an error message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub

L0:
        MessageBox.Show(Err.Description)
    End Sub

End Class
