Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Private Sub Sagyo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub 分散推測_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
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
        ' The mean bars span ±1000 around ten times HScrollBar2, and each bar's value is divided
        ' by 10 below. So the means cover ±100 around HScrollBar2's value. For example, a value of
        ' 5 gives -950..1050, shown as -95..105. If a bar's Value falls outside its new range, the
        ' TrackBar moves it inside.
        kansokuheikinBar.Minimum = (-1000) + HScrollBar2.Value * 10
        kansokuheikinBar.Maximum = 1000 + (HScrollBar2.Value * 10)
        kansokuheikinBar2.Minimum = (-1000) + HScrollBar2.Value * 10
        kansokuheikinBar2.Maximum = 1000 + (HScrollBar2.Value * 10)
        maeHeikinBar.Minimum = (-1000) + HScrollBar2.Value * 10
        maeHeikinBar.Maximum = 1000 + (HScrollBar2.Value * 10)
        maeHeikinBar2.Minimum = (-1000) + HScrollBar2.Value * 10
        maeHeikinBar2.Maximum = 1000 + (HScrollBar2.Value * 10)
        Labelhehowa.Text = heihouwaBar.Value
        Labelhehowa2.Text = heihouwaBar2.Value
        Labelmaeshak.Text = maeshakuBar.Value
        Labelmaeshak2.Text = maeshakuBar2.Value
        kansokuheikin = kansokuheikinBar.Value / 10
        kansokuheikin2 = kansokuheikinBar2.Value / 10
        preheikin = maeHeikinBar.Value / 10
        preheikin2 = maeHeikinBar2.Value / 10
        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        LabelmaeHeikin.Text = maeHeikinBar.Value / 10
        LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10
        ' This table of scale steps also appears in yokoScaleBar_ValueChanged and
        ' TrackBarJogen_ValueChanged, and all three must stay the same. sc is the x-distance of
        ' one sample step.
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
        ' The samples run from sc*1 to sc*250, so these labels show the right end and the
        ' midpoint. For example, sc = 0.04 gives 10 and 5.
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125
        If RadioButton1.Checked = True Then
            ' In this mode there is no prior. The posterior scale is the sample sum of squares,
            ' and the degrees of freedom are the NumericUpDown2 count minus 2.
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
            For i = 1 To 250
                X1(i) = 2 * i + 450
                ' This is the scaled inverse chi-square density with scale S and ν degrees of
                ' freedom: (S/2)^(ν/2) * x^(-ν/2-1) * exp(-S/(2x)) / gmA(ν). gmA is indexed by
                ' jiyuDo, so it needs an entry for every value jiyuDo can take.
                yY2(i) = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * sc * i)))
                yY1(i) = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * sc * i)))
                ' This evaluates the density at its mode S/(ν+2). The exponent there reduces to
                ' -(ν+2)/2. The result is the curve's true peak and is used for the vertical
                ' scale.
                maxY2 = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (shakudo2 / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * shakudo2 / (jiyuDo + 2))))
                maxY1 = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (shakudo / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * shakudo / (jiyuDo + 2))))
                ' If the mode rounds to x-step 0, the peak lies left of the first sample. Setting
                ' the first point to the peak makes the curve start at its top.
                If CInt((shakudo / (jiyuDo + 2)) / sc) = 0 Then
                    yY1(1) = maxY1
                End If
                If CInt((shakudo2 / (jiyuDo + 2)) / sc) = 0 Then
                    yY2(1) = maxY2
                End If
            Next
            ' Both groups share one vertical scale so their heights can be compared. The taller
            ' peak maps to 250 pixels.
            If maxY2 < maxY1 Then
                maxY = maxY1
            End If
            If maxY2 >= maxY1 Then
                maxY = maxY2
            End If
            For i = 0 To 250
                X1(0) = 450
                ' Heights go from 0..maxY to pixel rows 50..300, with 50 as the baseline. These
                ' values are still unflipped, so the area sums below can subtract 50 directly.
                Y2(i) = CInt(yY2(i) / maxY * 250) + 50
                Y1(i) = CInt(yY1(i) / maxY * 250) + 50
            Next
            ' The warning is shown only when group 1's curve is at the baseline at both sample 80
            ' and sample 170. If only one of them is, the label keeps its previous state.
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
            ' This is a rectangle-rule integral from 0 up to the limit. The sum must run before
            ' the rows are flipped for drawing. TrackBarJogen.Value must not exceed 250, the last
            ' sampled index.
            For i = 0 To TrackBarJogen.Value
                posAr = posAr + Y2(i) - 50
                prob = prob + Y1(i) - 50
            Next
            ' Pixel heights are turned back into density and multiplied by the step width. For
            ' example, a column 125 px high with maxY = 0.5 and sc = 0.04 adds 125/250*0.5*0.04 =
            ' 0.01. posAr is group 2 and prob is group 1. Rounding can push a sum past 1, so it is
            ' capped.
            posAr = posAr / 250 * maxY * sc
            prob = prob / 250 * maxY * sc
            If posAr >= 1 Then
                posAr = 1
            End If
            If prob >= 1 Then
                prob = 1
            End If
            LabelPost.Text = Math.Round(posAr, 4)
            probValue.Text = Math.Round(prob, 4)
            If RadioButton1.Checked = True Then
                jizenpro1.Text = "***"
                jizenpro2.Text = "***"
            End If
            ' The rows are recomputed and flipped because screen y grows downward. The baseline 50
            ' moves to 300 and the peak 300 moves to 50.
            For i = 0 To 250
                X1(0) = 450
                Y2(i) = CInt(yY2(i) / maxY * 250) + 50
                Y2(i) = 350 - Y2(i)

                Y1(i) = CInt(yY1(i) / maxY * 250) + 50
                Y1(i) = 350 - Y1(i)

                ' A zero-length line marks each sample point. The next loop joins neighbours.
                chara2.DrawLine(pen2, X1(i), Y1(i), X1(i), Y1(i))
                chara4.DrawLine(pen4, X1(i), Y2(i), X1(i), Y2(i))
            Next
            ' This stops at 249 because each segment reaches to i + 1.
            For i = 0 To 249
                chara2.DrawLine(pen2, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
                chara4.DrawLine(pen4, X1(i), Y2(i), X1(i + 1), Y2(i + 1))
            Next
        End If
        If RadioButton2.Checked = True Then
            ' Prior degrees of freedom are NumericUpDown1 minus 2, and the posterior adds
            ' NumericUpDown2. For example, 3 and 3 give a prior ν of 1 and a posterior ν of 4.
            maejiyuDo = Convert.ToInt64(NumericUpDown1.Value - 2)
            jiyuDo = Convert.ToInt64(NumericUpDown2.Value + maejiyuDo)
            hehoWa = heihouwaBar.Value + shakudo
            maeshakudo = maeshakuBar.Value
            maeshakudo2 = maeshakuBar2.Value
            hehoWa = heihouwaBar.Value
            hehoWa2 = heihouwaBar2.Value
            ' The posterior scale is the sample sum of squares plus the prior scale plus the
            ' squared mean gap weighted by n0*n/(n0+n), where n0 = maejiyuDo + 2. For example, SS
            ' 10, prior 5, means 2.0 and 1.0 with n0 = 3 and n = 3 give 10 + 5 + 1*9/6 = 16.5.
            shakudo = hehoWa + maeshakudo + ((kansokuheikin - preheikin) * (kansokuheikin - preheikin)) * (maejiyuDo + 2) * NumericUpDown2.Value / (maejiyuDo + 2 + NumericUpDown2.Value)
            shakudo2 = hehoWa2 + maeshakudo2 + ((kansokuheikin2 - preheikin2) * (kansokuheikin2 - preheikin2)) * (maejiyuDo + 2) * NumericUpDown2.Value / (maejiyuDo + 2 + NumericUpDown2.Value)
            LabeljizenJiyu1.Text = maejiyuDo
            LabeljizenJiyu2.Text = maejiyuDo
            LabeljizenShaku1.Text = maeshakuBar.Value
            LabeljizenShaku2.Text = maeshakuBar2.Value
            LabelJigoshaku1.Text = Math.Round(shakudo, 1)
            LabelJigoshaku2.Text = Math.Round(shakudo2, 1)
            LabelJigojiyudo1.Text = jiyuDo
            LabelJigojiyudo2.Text = jiyuDo
            Label62.Text = TrackBarJogen.Value * sc
            Label54.Text = TrackBarJogen.Value * sc
            For i = 1 To 250
                X1(i) = 2 * i + 450
                yY2(i) = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * sc * i)))
                yY1(i) = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * sc * i)))
                maxY2 = 1 / gmA(jiyuDo) * ((shakudo2 / 2) ^ (jiyuDo / 2)) * (shakudo2 / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo2 / (2 * shakudo2 / (jiyuDo + 2))))
                maxY1 = 1 / gmA(jiyuDo) * ((shakudo / 2) ^ (jiyuDo / 2)) * (shakudo / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * shakudo / (jiyuDo + 2))))
                ' The prior curves use the same density with the prior scale and prior degrees of
                ' freedom.
                preyY2(i) = 1 / gmA(maejiyuDo) * ((maeshakudo2 / 2) ^ (maejiyuDo / 2)) * (sc * i) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo2 / (2 * sc * i)))
                preyY1(i) = 1 / gmA(maejiyuDo) * ((maeshakudo / 2) ^ (maejiyuDo / 2)) * (sc * i) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo / (2 * sc * i)))
                premaxY2 = 1 / gmA(maejiyuDo) * ((maeshakudo2 / 2) ^ (maejiyuDo / 2)) * (maeshakudo2 / (maejiyuDo + 2)) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo2 / ((2 * maeshakudo2) / (maejiyuDo + 2))))
                premaxY1 = 1 / gmA(maejiyuDo) * ((maeshakudo / 2) ^ (maejiyuDo / 2)) * (maeshakudo / (maejiyuDo + 2)) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (maeshakudo / ((2 * maeshakudo) / (maejiyuDo + 2))))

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
            ' maxY becomes the largest of the four peaks. On a tie, the later branch wins. If a
            ' peak is NaN, for example with a zero scale, no branch matches and maxY keeps the
            ' value from the previous paint.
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
            ' regPro1 and regPro2 integrate the prior curves the same way the posterior curves are
            ' integrated.
            For i = 0 To TrackBarJogen.Value
                posAr = posAr + Y2(i) - 50
                prob = prob + Y1(i) - 50
                regPro1 = regPro1 + preY1(i) - 50
                regPro2 = regPro2 + preY2(i) - 50
            Next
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
    End Sub
    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        Refresh()
        ' This keeps the combined count at most 28, so the posterior ν (N1 + N2 - 2) never exceeds
        ' 26. For example, 20 and 10 set NumericUpDown1 to 8. That change raises its own
        ' ValueChanged and another repaint.
        If NumericUpDown1.Value + NumericUpDown2.Value > 28 Then
            NumericUpDown1.Value = 28 - NumericUpDown2.Value
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        Refresh()
        If NumericUpDown1.Value + NumericUpDown2.Value > 28 Then
            NumericUpDown2.Value = 28 - NumericUpDown1.Value
        End If
    End Sub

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

        ' The upper limit in x units is the step count times sc. For example, 100 steps at sc =
        ' 0.04 gives 4.
        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
    End Sub

    Private Sub Sagyo_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        '取説
        If IO.File.Exists("BIT_manual.pdf") = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Exit Sub
        End If
        ' Process.Start on a document opens it with the application associated with .pdf files.
        Process.Start("BIT_manual.pdf")
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Close()
    End Sub

    Private Sub ButtonVer_Click_1(sender As Object, e As EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr &
"計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr &
"確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr &
"本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub TrackBarJogen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarJogen.ValueChanged
        Refresh()
        ' The marker's x uses the same 450 + 2*i mapping as the curve points, so it lines up with
        ' sample TrackBarJogen.Value.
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
        Label62.Text = TrackBarJogen.Value * sc
        Label54.Text = TrackBarJogen.Value * sc
        ' Without a prior, the prior-side values are hidden.
        If RadioButton1.Checked = True Then
            probValue.Text = "***"
            Label62.Text = "***"
            Label54.Text = "***"
        End If

    End Sub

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
    ''' Each assignment below raises that control's ValueChanged handler, so the form repaints
    ''' several times.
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
    ''' memoryImage is read by PrintDocument1_PrintPage. It must be set before Print and disposed
    ''' only after Print returns. It is disposed even if the dialog is cancelled.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)
        memoryImage = CaptureControl(frm)
        Dim pd As New System.Drawing.Printing.PrintDocument()

        AddHandler pd.PrintPage, New System.Drawing.Printing.PrintPageEventHandler(AddressOf PrintDocument1_PrintPage)

        Dim pdf As New PrintDialog()
        pdf.Document = pd

        If pdf.ShowDialog() = DialogResult.OK Then
            pd.Print()
        End If

        memoryImage.Dispose()
    End Sub
    ''' <summary>
    ''' This copies the form's pixels as they are on screen. Any window lying over the form is
    ''' captured too.
    ''' </summary>
    Public Function CaptureControl(ctrl As Control) As Bitmap
        Dim g1 As Graphics = ctrl.CreateGraphics()
        Dim memoryImage As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g1)
        Dim g2 As Graphics = Graphics.FromImage(memoryImage)

        Dim dc1 As IntPtr = g1.GetHdc()
        Dim dc2 As IntPtr = g2.GetHdc()

        ' SRCCOPY copies the source pixels unchanged.
        BitBlt(dc2, 0, 0, memoryImage.Width, memoryImage.Height, dc1, 0, 0, SRCCOPY)

        ' Each HDC must be released before its Graphics is used again or disposed.
        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)

        g2.Dispose()
        g1.Dispose()

        Return memoryImage
    End Function

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

        Dim w As Int32 = memoryImage.Width
        Dim h As Int32 = memoryImage.Height

        ' The image is printed at 75% size. Assigning to Int32 rounds the result, so 800 x 600
        ' becomes 600 x 450.
        w = w * 0.75
        h = h * 0.75


        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub

#End Region

    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing jumps to L0 and ends the handler without a
        ' message.
        On Error GoTo L0
        PrintForm(Me)
L0:
    End Sub
End Class
