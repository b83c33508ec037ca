' Form10 is a Windows Forms window that plots two variance curves side by side: a blue prior curve
' built from the prior degrees of freedom and sum of squares, and a red posterior curve built from
' the current data, pooled with the prior when RadioButton2 is checked. Nearly every control
' handler calls Me.Refresh, which raises the Paint handler; that handler rereads every slider and
' up-down box, fills the shared arrays X1, yY1, yY2, Y1 and Y2, writes the labels, sums the area
' left of the TrackBarJogen threshold and draws straight onto the form. The form-level sc, sci,
' maxY and memoryImage are shared between these handlers and the print routines.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

#Region "Variables"
    'maxY2は縦軸目盛値、maxYは大きいほうの縦軸目盛値
    'sciはスクロールバーの値、scは表示する分布の幅が何個分かを表す数値
#End Region
#Region "Form10_Load"
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form's KeyPress handler see keys typed while any child control has
        ' focus.
        Me.KeyPreview = True


    End Sub
#End Region
#Region "Form10_KeyPress"
    ''' <summary>
    ''' Appends each key character the form receives to the form-level string s, then compares it.
    ''' </summary>
    Private Sub Form10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        s = s & e.KeyChar
        If s.Length >= 5 Then s = s

        If s.Length = 5 And String.Compare(s, "syvovio") = 0 Then
        End If
    End Sub
#End Region
#Region "for再定義変量"
    ''' <summary>
    ''' Recomputes and redraws everything on each paint, so any handler only needs to call Refresh
    ''' for its new value to show up in the curves, labels and probabilities.
    ''' </summary>
    Private Sub 周辺事後分散推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Each HScrollBar2 step shifts the -1000..1000 range of all six mean sliders by 10 units,
        ' which is 1.0 in displayed mean because the values are divided by 10; HScrollBar2 = 5
        ' gives -950..1050, shown as -95.0..105.0.
        kansokuheikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        kansokuheikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar2.Maximum = 1000 + HScrollBar2.Value * 10
        kansokuheikinBar3.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar3.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar2.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar3.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar3.Maximum = 1000 + HScrollBar2.Value * 10
        ' Two Graphics objects come from CreateGraphics rather than e.Graphics; the blue pen p
        ' draws the prior curve Y2 and the red pen p2 draws the posterior curve Y1, and all four
        ' objects are disposed at the end of the method.
        Dim g As Graphics = Me.CreateGraphics '初期事前分散曲線の線の設定
        Dim p As Pen = New Pen(Color.Blue, 2)
        Dim g2 As Graphics = Me.CreateGraphics '同現データ分布関数の線設定
        Dim p2 As Pen = New Pen(Color.Red, 2)

        Labelheihouwa.Text = heihouwaBar.Value
        Labelheihouwa2.Text = heihouwaBar2.Value
        Labelheihouwa3.Text = heihouwaBar3.Value


        'm* = m1+m2+m3
        maejiyuDo = CLng(NumericUpDown01.Value + NumericUpDown02.Value + NumericUpDown03.Value - 3) 'm*は事前自由度
        'σ*^2 = (m1σ0^21+(x01-μ0)^2+m2σ0^22+(x02-μ0)^2+m3σ0^2+(x03-μ0)^2)/m*
        shakudo = CLng(maebunsanBar.Value + maebunsanBar2.Value + maebunsanBar3.Value) 'σ*^2は事前偏差平方和
        'pre* = (p1・m1x01+p2・m2x02+p3・m3x03)/m*
        preheikin = maeHeikinBar.Value / 10 'pre*は事前標本平均
        ' Mean sliders hold tenths, so a value of 125 becomes 12.5; maejiyuDo above is
        ' n01+n02+n03-3, which is 3 at the reset defaults of 2 each.
        preheikin2 = maeHeikinBar2.Value / 10
        preheikin3 = maeHeikinBar3.Value / 10
        'kansokuheikin = x1,kansokuheikin2 = x2,kansokuheikin3 = x3と同じ
        kansokuheikin = kansokuheikinBar.Value / 10
        kansokuheikin2 = kansokuheikinBar2.Value / 10
        kansokuheikin3 = kansokuheikinBar3.Value / 10


        LabelmaeHeikin.Text = maeHeikinBar.Value / 10
        LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10
        LabelmaeHeikin3.Text = maeHeikinBar3.Value / 10
        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        Labelkansokuheikin3.Text = kansokuheikinBar3.Value / 10

        sci = yokoScaleBar.Value '横軸の縮尺メニュー
        ' sc is the variance step per sample index, and the curve has 250 samples, so sci = 1
        ' gives sc = 0.02 and an axis ending at 5.0; a value outside 0..7 leaves sc at whatever it
        ' held before.
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2.0
        If sci = 7 Then sc = 4.0
        ' The labels show the variance at sample 250, the right end, and at sample 125, the middle
        ' of the axis.
        LabelSaidai.Text = sc * 250 ' 1/4円上に表示する横軸の端の値を決定
        LabelHanbun.Text = sc * 125 'グラフの曲線の真ん中に来る値を決定
#End Region
        'X1には1から250までの値が各250回入れる,yY1には計算した不確実値がyY2には計算した不確実値が,Y1にはyY1を配置換えしたものが,Y2にはyY2を配置換えしたものが入る
#Region "自由度と偏差平方和の計算"
#Region "1.前の様子がまったくない時 "
        ' With no prior information, the posterior uses only the current data: degrees of freedom
        ' n1+n2+n3-3 and the plain sum of the three sums of squares. At the reset defaults this is
        ' 3 and 30.
        If RadioButton1.Checked = True Then 'RadioButton「前の様子は全くない場合」が選択されているとき
            '?*[元の自由度] = ni-1(i=1,2,3),?*[元の偏差平方和] = 0
            'm = m*+?*[現データの自由度],m'σ'? = m*σ*^2+?*[現データの偏差平方和]とσ'?の式から推測
            '2つの式からσ'?=0とmはm*とは独立と仮定できるので★3は修正が必要,m-1(mは自由度)はそのまま
            'mの式は[4]+[5]に,jiyuDo = n1+n2+n3-3は[6-1]になる
            'X1には1から250までの値が各250回入れるので計算結果が表示できる
            jiyuDo = CLng(NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3)
            hehoWa = heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value
            ' Prior-only labels show "***" because the prior inputs are ignored in this mode.
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = hehoWa '偏差平方和の場合はこちらを表示する
            LabelmaeHeikin.Text = "***" '前の標本平均
            LabelmaeHeikin2.Text = "***"
            LabelmaeHeikin3.Text = "***"
            Labelmaeheihouwa.Text = "***" '前の偏差平方和
            Labelmaeheihouwa2.Text = "***"
            Labelmaeheihouwa3.Text = "***"
            probValue.Text = "***" 'RadioButtonが「前の様子は全くない場合」以外が選択されているときは
            p.Width = 0
        End If

#End Region
#Region "2.前の様子がある時"
        ' With prior information, the degrees of freedom add the prior m* to n1+n2+n3, and the sum
        ' of squares adds the prior sum plus a between-means term for each group.
        If RadioButton2.Checked = True Then 'RadioButton「前の様子もある場合」が選択されているとき
            'm = m*+?*[現データの自由度],m'σ'? = m*σ*^2+?*[現データの偏差平方和]とσ'?の式から推測
            'm*,σ*は得られている
            'mの式は[4]+[5]に,jiyuDo = n1+n2+n3-3は[6-1]になる
            'mの式は[4]+[5]にすればいい,jiyuDo = n1+n1+n1+m*
            jiyuDo = CLng(NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value + maejiyuDo)
            ' Each group adds n0k*nk*(xk-prek)^2/(n0k+nk); with n01 = n1 = 2 and means 1.0 apart,
            ' group 1 adds 2*2*1/4 = 1. A group whose two counts are both 0 divides by zero here.
            hehoWa = heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value + shakudo + NumericUpDown01.Value * NumericUpDown1.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin) / (NumericUpDown01.Value + NumericUpDown1.Value) + NumericUpDown02.Value * NumericUpDown2.Value * (kansokuheikin2 - preheikin2) * (kansokuheikin2 - preheikin2) / (NumericUpDown02.Value + NumericUpDown2.Value) + NumericUpDown03.Value * NumericUpDown3.Value * (kansokuheikin3 - preheikin3) * (kansokuheikin3 - preheikin3) / (NumericUpDown03.Value + NumericUpDown3.Value)
            LabelMaeJiyudo.Text = maejiyuDo '前の自由度
            LabelMaeshaku.Text = shakudo '前の偏差平方和
            LabelJigojiyudo.Text = jiyuDo
            ' Rounding affects only the label; hehoWa keeps full precision for the curve.
            LabelJigoshaku.Text = Math.Round(hehoWa, 4) '偏差平方和を小数点4位まで表示
            Labelmaeheihouwa.Text = maebunsanBar.Value
            Labelmaeheihouwa2.Text = maebunsanBar2.Value
            Labelmaeheihouwa3.Text = maebunsanBar3.Value
        End If
#End Region
#End Region
        ' maxY1 and maxY2 hold the heights of the posterior and prior curves at their peaks, and
        ' they set the vertical scale.
        maxY1 = 1.0
        maxY2 = 1.0

        ' For variance x = sc*i, each curve is (1/gmA(m))*(S/2)^(m/2)*x^(-m/2-1)*exp(-S/(2x)). The
        ' prior curve uses m = maejiyuDo and S = shakudo; the posterior uses jiyuDo and hehoWa. i
        ' starts at 1, so x is never 0 in the power and the division.
        For i = 1 To 250       '分布関数を計算
            ' Samples sit 2 pixels apart, from x = 502 to 1000, and index 0 is pinned at 500.
            X1(i) = (2 * i) + 500 'X1は表示座標
            'm1/2/2-1・σ'図^m/2・exp(-σ'? / 2σ'・2i)
            yY2(i) = (1 / gmA(maejiyuDo)) * (shakudo / 2) ^ (maejiyuDo / 2) * (sc * i) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / (2 * sc * i)))
            '(h'/2)m/2/2-1・(2sc)(m+1)/2・Γ((m+1)/2)・[√(2sc)2+μ2]-(m+1)/2
            yY1(i) = (1 / gmA(jiyuDo)) * (hehoWa / 2) ^ (jiyuDo / 2) * (sc * i) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (hehoWa / (2 * sc * i)))

            'm/m/2-1・(sci)m/2・Γ(m/2)・[√(sci) ^ 2 + (σ'?/m)^2]-m/2
            maxY2 = (1 / gmA(maejiyuDo)) * (shakudo / 2) ^ (maejiyuDo / 2) * (shakudo / (maejiyuDo + 2)) ^ (-1 * maejiyuDo / 2 - 1) * Math.Exp(-1 * (shakudo / ((2 * shakudo) / (maejiyuDo + 2))))


            '主値は微分すると求められる
            maxY1 = (1 / gmA(jiyuDo)) * (hehoWa / 2) ^ (jiyuDo / 2) * (hehoWa / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1) * Math.Exp(-1 * (hehoWa / ((2 * hehoWa) / (jiyuDo + 2))))
            ' The peak of the curve lies at S/(m+2). When that divided by sc rounds to index 0,
            ' the peak falls left of the first sample, so sample 1 is raised to the peak height.
            ' With hehoWa 30, jiyuDo 3 and sc 4.0, 6/4 rounds to 2, so this does not happen.
            If CInt(hehoWa / (jiyuDo + 2) / sc) = 0 Then yY1(1) = maxY1 '主値をスケールした時0なら主値を代入する
            If CInt(shakudo / (maejiyuDo + 2) / sc) = 0 Then yY2(1) = maxY2 '主値をスケールした時0なら主値を代入する

            'x1に加わる事前に与えられた情報
            If RadioButton1.Checked = True Then
                ' In no-prior mode the prior curve is zeroed, so it lies on the baseline, and
                ' maxY2 is set to a placeholder 1.0.
                yY2(1) = 0.0
                yY2(i) = 0.0
                maxY2 = 1.0
            End If

        Next i

        ' The taller of the two peaks sets the scale, so both curves fit within the same 250-pixel
        ' height.
        If maxY2 < maxY1 Then maxY = maxY1 '縦軸目盛値(大きいほうを使う)
        If maxY2 >= maxY1 Then maxY = maxY2
        ' In no-prior mode the placeholder maxY2 is ignored and only the posterior peak sets the
        ' scale.
        If RadioButton1.Checked = True Then maxY = maxY1

        ' Converts each density to a pixel height above 50: a value equal to maxY maps to 300 and
        ' zero maps to 50. The rounding here also feeds the area sums below.
        For i = 0 To 250 '縦軸目盛値で割り描画
            X1(0) = 500
            Y2(i) = CInt(yY2(i) / maxY * 250) + 50 'X1は表示座標
            Y1(i) = CInt(yY1(i) / maxY * 250) + 50 'X1は表示座標
        Next i
        ' ChuiLabel appears when the posterior rounds to the baseline at both sample 80 and sample
        ' 170. It hides when the curve is above the baseline at both, and a mixed case leaves its
        ' visibility unchanged.
        If Y1(80) <= 50 And Y1(170) <= 50 Then

            ChuiLabel.Visible = True
        End If
        If Y1(80) > 50 And Y1(170) > 50 Then ChuiLabel.Visible = False
        ' The probability up to the threshold is estimated by summing the rounded pixel heights of
        ' samples 0..TrackBarJogen.Value, using one sc-wide rectangle per sample.
        Dim total As Double = 0.0
        Dim total2 As Double = 0.0

        For j As Integer = 0 To TrackBarJogen.Value
            total2 = total2 + Y2(j) - 50
            total = total + Y1(j) - 50
        Next

        ' Dividing by 250 and multiplying by maxY turns the pixel height back into density, and sc
        ' is the rectangle width. For example, 101 samples all at full height give
        ' 25250/250*maxY*sc = 101*maxY*sc.
        total2 = total2 / 250 * maxY * sc
        total = total / 250 * maxY * sc
        ' The rounded rectangle sum can exceed 1, so both results are capped at 1.0.
        If total2 >= 1 Then total2 = 1.0
        If total >= 1 Then total = 1.0
        LabelPost.Text = Math.Round(total, 4)
        probValue.Text = Math.Round(total2, 4)
        ' Runs after the assignment above, so in no-prior mode the prior probability always shows
        ' "***".
        If RadioButton1.Checked = True Then probValue.Text = "***"

        '縦軸の補正(差分幅に表示される範囲で負の座標を取らないようにする)し描画
        For i = 0 To 250
            ' The heights are recomputed and flipped because screen y grows downward: baseline 50
            ' becomes 300 and the top 300 becomes 50.
            X1(0) = 500
            Y2(i) = CInt(yY2(i) / maxY * 250) + 50 'X1は表示座標
            Y2(i) = 350 - Y2(i)
            Y1(i) = CInt(yY1(i) / maxY * 250) + 50 'X1は表示座標
            Y1(i) = 350 - Y1(i)
            ' Each sample is first drawn as a single point; the next loop then joins neighbours
            ' 0..250 with line segments.
            g.DrawLine(p2, X1(i), Y1(i), X1(i), Y1(i))
            g2.DrawLine(p, X1(i), Y2(i), X1(i), Y2(i))

        Next i
        For i = 0 To 249
            g.DrawLine(p2, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            g2.DrawLine(p, X1(i), Y2(i), X1(i + 1), Y2(i + 1))
        Next i
        ' The pens and both Graphics objects are created on every paint, so they are released here
        ' each time.
        p.Dispose()
        p2.Dispose()
        g.Dispose()
        g2.Dispose()

    End Sub
#Region "heihouwaBarセクタ"

    ''' <summary>
    ''' Refresh invalidates the form and repaints it immediately, so the new slider value is drawn
    ''' before the handler returns.
    ''' </summary>
    Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar.ValueChanged
        Me.Refresh()
    End Sub
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Keeps n1 + n01 at 19 or less before the repaint. Changing the other box fires its own
        ' handler, which refreshes too.
        If NumericUpDown1.Value + NumericUpDown01.Value > 19 Then NumericUpDown01.Value = 19 - NumericUpDown1.Value
        Me.Refresh()
    End Sub
    Private Sub NumericUpDown11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
    Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' The repaint already derives sc from yokoScaleBar itself; the mapping is repeated here for
    ''' the threshold labels, and it must match the one in the Paint handler.
    ''' </summary>
    Private Sub yokoScaleBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yokoScaleBar.ValueChanged
        Me.Refresh()
        sci = yokoScaleBar.Value
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2.0
        If sci = 7 Then sc = 4.0
        ' The threshold labels show the variance at sample TrackBarJogen.Value, for example 100 *
        ' 0.02 = 2.0.
        LabelJogen.Text = (TrackBarJogen.Value * sc) '表示の値はヒストグラムの幅に合わせる
        Label201.Text = (TrackBarJogen.Value * sc)
        Label203.Text = (TrackBarJogen.Value * sc)

    End Sub

#End Region

#Region "追加"
    Private Sub Form10_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' ManualPath is checked first, so a missing manual gives a message instead of a failed
        ' launch.
        If System.IO.File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")

        Else
            ' Opens the file through its shell association, in the program's folder as the check
            ' above.
            System.Diagnostics.Process.Start(ManualPath)
        End If
    End Sub
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Closing raises Form10_Closing, whose body is empty.
        Me.Close()
    End Sub
    Private Sub ButtonVer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        ' Shows versionD modally; this form waits until it is closed.
        versionD.ShowDialog()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The application-modal OK-only box explains that the vertical scale is fitted to the
        ' display, that shown values are rounded, and that the probabilities are numerical
        ' approximations.
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)

    End Sub
#End Region

    'ここからイベント
    'これまでは、Formコントロールの設定だったが、これ以降からイベントコントロール記述

#Region "TrackBarJogen_ValueChanged"
    ''' <summary>
    ''' Repaints first so the probability labels use the new threshold, then moves the marker and
    ''' rewrites the threshold labels.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh() '閾値原点
        ' The marker's x of 500 + 2*value is the same pixel column as X1(value), so it lines up
        ' with the last sample summed into the probability.
        PanelJogen.Location = New Point(500 + TrackBarJogen.Value * 2, 50) '閾値描画
        sci = yokoScaleBar.Value
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2.0
        If sci = 7 Then sc = 4.0
        LabelJogen.Text = (TrackBarJogen.Value * sc) '表示の値はヒストグラムの幅に合わせる
        Label201.Text = (TrackBarJogen.Value * sc)
        Label203.Text = (TrackBarJogen.Value * sc)
        ' Repeats the no-prior blanking after the repaint, so the prior probability stays "***".
        If RadioButton1.Checked = True Then probValue.Text = "***"
    End Sub
#End Region

    Private Sub maeHeikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub maeHeikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each pair of up-down boxes has a cap: n1+n01 at most 19, and the second and third pairs at
    ''' most 20. Lowering the other box fires that box's handler, which finds the sum within the cap
    ''' and only repaints.
    ''' </summary>
    Private Sub NumericUpDown01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown01.ValueChanged
        If NumericUpDown1.Value + NumericUpDown01.Value > 19 Then NumericUpDown1.Value = 19 - NumericUpDown01.Value
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown02.ValueChanged
        ' Here n02 wins: n2 is lowered to fit the cap of 20.
        If NumericUpDown2.Value + NumericUpDown02.Value > 20 Then NumericUpDown2.Value = 20 - NumericUpDown02.Value
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        If NumericUpDown2.Value + NumericUpDown02.Value > 20 Then NumericUpDown02.Value = 20 - NumericUpDown2.Value
        Me.Refresh()

    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        ' Here n3 wins: n03 is lowered to keep the third pair within 20.
        If NumericUpDown03.Value + NumericUpDown3.Value > 20 Then NumericUpDown03.Value = 20 - NumericUpDown3.Value
        Me.Refresh()

    End Sub

    Private Sub heihouwaBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown03_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown03.ValueChanged
        If NumericUpDown3.Value + NumericUpDown03.Value > 20 Then NumericUpDown3.Value = 20 - NumericUpDown03.Value
        Me.Refresh()

    End Sub

    Private Sub heihouwaBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maebunsanBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maebunsanBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maebunsanBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Restores the default inputs. Each assignment that changes a value fires that control's
    ''' handler and a repaint, so the form redraws several times on the way to the final state.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        HScrollBar2.Value = 0

        ' Switching to no-prior mode first means the intermediate repaints ignore the prior
        ' inputs.
        RadioButton1.Checked = True

        maeHeikinBar.Value = 0
        maeHeikinBar2.Value = 0
        maeHeikinBar3.Value = 0

        maebunsanBar.Value = 10
        maebunsanBar2.Value = 10
        maebunsanBar3.Value = 10

        kansokuheikinBar.Value = 0
        kansokuheikinBar2.Value = 0
        kansokuheikinBar3.Value = 0

        heihouwaBar.Value = 10
        heihouwaBar2.Value = 10
        heihouwaBar3.Value = 10

        ' Setting 2 in every box keeps each pair at 4, well under the caps, so the cap handlers
        ' change nothing.
        NumericUpDown01.Value = 2
        NumericUpDown02.Value = 2
        NumericUpDown03.Value = 2

        NumericUpDown1.Value = 2
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 2

        ' Scale index 1 gives sc = 0.02.
        yokoScaleBar.Value = 1

        TrackBarJogen.Value = 0
        ' The labels are set directly because TrackBarJogen's handler does not fire if its value
        ' was already 0.
        LabelJogen.Text = 0
        Label201.Text = 0
        Label203.Text = 0
        probValue.Text = "***"

        Labelheihouwa.Text = 10
        Labelheihouwa2.Text = 10
        Labelheihouwa3.Text = 10
    End Sub



#Region "印刷"

    ' <summary>
    ' 引数の Form を印刷する
    ' </summary>
    ' <param name="frm"></param>
    ' <remarks></remarks>
    Sub PrintForm(ByVal frm As Form)

        'フォームをキャプチャーする
        memoryImage = CaptureControl(frm)

        ' PrintForm captures the form into memoryImage before building the document, and the
        ' PrintPage handler reads that field.
        Dim pd As New Printing.PrintDocument

        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage

        Dim PrintDialog1 As New PrintDialog()
        PrintDialog1.Document = pd

        ' The page prints only if the user confirms the dialog; either way the capture and the
        ' dialog objects are released below.
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pd.Print()
        End If
        ' pd.Print raises PrintPage before it returns, so the image is no longer needed here.
        memoryImage.Dispose()
        pd.Dispose()
        PrintDialog1.Dispose()
    End Sub

    '指定されたコントロールのイメージを作成する
    Function CaptureControl(ByVal ctrl As System.Windows.Forms.Control) As Bitmap
        ' CaptureControl copies the control's client area as it currently appears on screen into a
        ' new Bitmap that the caller owns and must dispose.
        Dim g As Graphics = ctrl.CreateGraphics()
        ' Passing g gives the bitmap the screen's resolution.
        Dim canvas As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        Dim gCanvas As Graphics = Graphics.FromImage(canvas)
        ' Both device contexts must be released before either Graphics object is used or disposed.
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = gCanvas.GetHdc()
        ' SRCCOPY copies the source pixels unchanged, starting at the client origin.
        BitBlt(dc2, 0, 0, canvas.Width, canvas.Height, dc1, 0, 0, SRCCOPY)
        ' The handles are released before disposal, in the same order they were taken.
        g.ReleaseHdc(dc1)
        gCanvas.ReleaseHdc(dc2)
        gCanvas.Dispose()
        g.Dispose()
        Return canvas
    End Function

    '印刷イベント
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The page gets the capture at 75% of its pixel size, offset 35 units from the top-left
        ' corner.
        Dim imgX As Integer = memoryImage.Width
        Dim imgY As Integer = memoryImage.Height
        imgX = CInt(imgX * 0.75)
        imgY = CInt(imgY * 0.75)
        ' Only one page is drawn, because e.HasMorePages is never set.
        e.Graphics.DrawImage(memoryImage, 35, 35, imgX, imgY)
    End Sub
#End Region

    Private Sub ButtonPO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing releases the capture and shows a message.
        On Error GoTo ex
        PrintForm(Me)
        Exit Sub
ex:
        ' memoryImage is released here as well, since an error can skip the disposal inside
        ' PrintForm.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        MessageBox.Show(Err.Description, "印刷できませんでした")
    End Sub

End Class
