''' <summary>
''' Plots, for a normal population whose mean and variance are both unknown, the marginal
''' distribution of the mean before and after observing data: a red posterior curve and a blue prior
''' curve, both generalized t densities, with interval probabilities and a 95% half-width. The
''' value-change handlers of the sliders, spinners, radio buttons and scrollbar call Me.Refresh. All
''' arithmetic and drawing then happen in the Paint handler, which reads the controls afresh each
''' time and keeps its results in the form's fields, arrays and labels. The language switch only
''' rewrites captions. Printing captures the client area into memoryImage, which PrintForm hands to
''' the page handler and then disposes.
''' </summary>
Public Class Form3
    Public F3_form() As Form3   'Form3のインスタンス。
    Dim i As Integer
    ''' <summary>
    ''' Pixel coordinates of the 251 curve points, one per index i of the 0..250 drawing loop; 1 is
    ''' the red curve and 2 the blue one.
    ''' </summary>
    Dim X1(250) As Integer, X2(250) As Integer
    ''' <summary>
    ''' Raw density values at each point before scaling: yY1 is the posterior curve and yY2 the
    ''' prior curve.
    ''' </summary>
    Dim yY1(250) As Double, yY2(250) As Double
    Dim Y1(250) As Integer, Y2(250) As Integer
    ''' <summary>
    ''' Peak heights of the two densities; the larger one scales both curves, so they share one
    ''' vertical scale.
    ''' </summary>
    Dim maxY1 As Double, maxY2 As Double
    ''' <summary>
    ''' Index k holds Γ(k/2) for k ≥ 1 (gmA(1) = √π = Γ(1/2), gmA(2) = Γ(1)), and index 0 is a
    ''' filler. The density code uses gmA(ν+1)/gmA(ν) as Γ((ν+1)/2)/Γ(ν/2), so with 34 entries ν may
    ''' reach 32.
    ''' </summary>
    Dim gmA() As Double = {1, 1.772453851, 1, 0.886226925, 1, 1.329340388 _
        , 2, 3.32335097, 6, 11.63172839, 24, 52.34277778, 120, 287.8852778 _
        , 720, 1871.254305, 5040, 14034.40729, 40320, 119292.462, 362880 _
        , 1133278.389, 3628800, 11899423.08, 39916800, 136843365.4 _
        , 479001600, 1710542068, 6227020800.0#, 23092317917.0#, 87178291200.0# _
        , 334839000000.0#, 1307670000000.0#, 5190000000000.0#}
    'ガンマ関数Γ(x)を求めるため。
    'ガンマ関数Γ(1)=1,Γ(1/2)=(√π)=1.772453851より順に求めている。
    'については区間推定(連続）などで活用。Γ(v/2)を求めること。

    'Student’s　t-Distributionの自由度(v)上側(2分の1α)点の表から必要なtを取り出して配列tに格納。
    Dim t() As Double = {1, 12.7061503, 4.302655725, 3.182449291, 2.776450856 _
                      , 2.570577635, 2.446913641, 2.36462256, 2.306005626, 2.262158887 _
                      , 2.228139238, 2.200986273, 2.178812792, 2.16036824, 2.144788596 _
                      , 2.131450856, 2.119904821, 2.109818524, 2.100923666, 2.093024705, 2.085962478 _
                      , 2.079614205, 2.073875294, 2.068654794, 2.063898137, 2.05953711 _
                      , 2.055530786, 2.051829142, 2.048409442, 2.045230758, 2.042270353, 2.039514584 _
                      , 2.036931619, 2.03451691, 2.032243174}

    Dim count As Integer = 1    '日本語・英語切り替え用変数
    ''' <summary>
    ''' Degrees of freedom of the posterior (jiyuDo) and the prior (prejiyuDo); both index gmA and
    ''' t, so they must stay inside those tables.
    ''' </summary>
    Dim jiyuDo As Long, prejiyuDo As Long
    Dim hehoWa As Double, sampleSu As Long, bunsan As Double
    ''' <summary>
    ''' heikin is the posterior location (the observed mean alone when the prior is ignored);
    ''' kansokuheikin is the observed mean read from its slider.
    ''' </summary>
    Dim heikin As Double, kansokuheikin As Double
    ''' <summary>
    ''' n is the observed sample size, n0 the prior sample size, and n1 the count that divides the
    ''' posterior scale; Paint reads all of them from the spinners.
    ''' </summary>
    Dim myu As Double, n As Double, n0 As Double, n1 As Double
    ''' <summary>
    ''' Posterior (ramuda1) and prior (ramuda0) scale sums, the λ values of the inverse chi-square
    ''' parts.
    ''' </summary>
    Dim ramuda1 As Double, ramuda0 As Double
    Dim prebunsan As Double, preheikin As Double
    Dim zure As Double

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the form see key presses before the focused control does, so Form3_KeyPress
        ' receives them.
        Me.KeyPreview = True
    End Sub
    Private Sub Form3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Static keyBuffer As String
        keyBuffer = keyBuffer + e.KeyChar
        If keyBuffer.Length >= 5 Then
            keyBuffer = keyBuffer
        End If
        If keyBuffer.Length = 5 And String.Compare(keyBuffer, "syvovio") = 0 Then
        End If
    End Sub


    ''' <summary>
    ''' Recomputes everything from the controls on each repaint. It reads and clamps the mean
    ''' sliders, builds the prior and posterior parameters, draws both curves, then fills the
    ''' interval and probability labels. Results live only in fields and labels, so no other method
    ''' has to run before or after it.
    ''' </summary>
    Private Sub 周辺事後平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Axis captions: the plot covers 200 data units centred on the scrollbar value, from
        ' HScrollBar1.Value - 100 to HScrollBar1.Value + 100.
        Labelmid.Text = HScrollBar1.Value
        Labelleft.Text = HScrollBar1.Value - 100
        Labelright.Text = HScrollBar1.Value + 100

        zure = kansokuheikinBar.Value / 10 - kansokuheikinBar.Minimum
        ' The two mean sliders hold tenths and follow the axis. With HScrollBar1.Value = 30 their
        ' range becomes -700..1300, which is -70.0 to 130.0, the same span as the visible axis.
        kansokuheikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar1.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar1.Value * 10
        ' Moves stored values into the new range, so the means read below lie on the visible axis.
        If kansokuheikinBar.Value <= kansokuheikinBar.Minimum Then kansokuheikinBar.Value = kansokuheikinBar.Minimum
        If kansokuheikinBar.Value >= kansokuheikinBar.Maximum Then kansokuheikinBar.Value = kansokuheikinBar.Maximum
        If maeHeikinBar.Value <= maeHeikinBar.Minimum Then maeHeikinBar.Value = maeHeikinBar.Minimum
        If maeHeikinBar.Value >= maeHeikinBar.Maximum Then maeHeikinBar.Value = maeHeikinBar.Maximum

        ' Slider values are tenths, so a value of 125 gives a mean of 12.5.
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10

        ' With RadioButton1 unchecked the prior is combined with the data; with it checked, the
        ' prior is ignored and only the data shape the red curve.
        If RadioButton1.Checked = False Then
            ' Conjugate update: ν = n + n0 - 1, location = (n·x̄ + n0·μ0)/(n0 + n), and λ1 = λ0 +
            ' S + n0·n·(x̄ - μ0)²/(n0 + n). With n0 = n = 2, μ0 = 0 and x̄ = 10, the location is
            ' (20 + 0)/4 = 5.
            prejiyuDo = NumericUpDown3.Value - 1
            n0 = NumericUpDown3.Value
            n = NumericUpDown1.Value
            jiyuDo = n + prejiyuDo
            heikin = (kansokuheikin * n + (prejiyuDo + 1) * preheikin) / (prejiyuDo + 1 + n)
            n1 = jiyuDo + 1
            ramuda1 = maeshakuBar.Value + heihouwaBar.Value + (prejiyuDo + 1) * n * (kansokuheikin - preheikin) * (kansokuheikin - preheikin) / n1
            ' The prior scale sum comes straight from maeshakuBar; it feeds the blue curve and the
            ' prior probability.
            ramuda0 = maeshakuBar.Value

            ' These captions repeat the prior settings in the formula labels; Label5002 and
            ' Label5004 show ν0 = n0 - 1.
            LabelmaeHeikin.Text = maeHeikinBar.Value / 10
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            Labelmaebunsan.Text = maeshakuBar.Value
            Label5000.Text = preheikin
            Label5001.Text = maeshakuBar.Value
            Label5002.Text = NumericUpDown3.Value - 1
            Label5003.Text = NumericUpDown3.Value
            Label5004.Text = NumericUpDown3.Value - 1


        Else
            ' Without a prior: ν = n - 1, the location is x̄, the divisor is n and λ1 = S. With n
            ' = 2 and S = 100, ν = 1 and the squared scale is (100/1)/2 = 50.
            prejiyuDo = 0
            n = NumericUpDown1.Value
            jiyuDo = n - 1
            heikin = kansokuheikin
            n1 = n
            ramuda1 = heihouwaBar.Value
            ' Prior-related captions show asterisks in this mode.
            LabelmaeHeikin.Text = "***"
            Labelmaebunsan.Text = "***"
            probValue.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            Label5000.Text = "*****"
            Label5001.Text = "*****"
            Label5002.Text = "**"
            Label5003.Text = "**"
            Label5004.Text = "****"
        End If

        '(1)観測データの平均値は・・・
        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        '(2)観測データの平方和は・・・
        Labelheihouwa.Text = heihouwaBar.Value

        ' Posterior summary for display: location and λ1 rounded to four places, then ν and n1.
        Label100.Text = Math.Round(heikin, 4)
        Label101.Text = Math.Round(ramuda1, 4)
        Label102.Text = jiyuDo
        Label103.Text = n1
        Label104.Text = jiyuDo
        ' Draws straight onto the form through new Graphics objects rather than the Paint event's
        ' own; both are disposed after the two drawing loops.
        Dim g As Graphics = Me.CreateGraphics()
        Dim redPen As New Pen(Color.Red, 2)
        Dim g2 As Graphics = Me.CreateGraphics()
        Dim bluePen As New Pen(Color.Blue, 2)

        maxY1 = 1
        maxY2 = 1
        ' Point i samples x = 0.8·i + HScrollBar1.Value - 100 and places it at pixel x = 450 +
        ' 2·i, so 200 data units span 500 pixels.
        For i = 0 To 250
            If RadioButton1.Checked = True Then
                ' Without a prior the blue curve is zero everywhere, so it lies on the baseline.
                yY2(i) = 0
                ' Generalized t density with ν = jiyuDo, location heikin and squared scale
                ' (ramuda1/jiyuDo)/n1, as in the pivot above. It is evaluated at x = 0.8·i +
                ' HScrollBar1.Value - 100, so i = 0..250 spans the 200 axis units from Labelleft to
                ' Labelright.
                yY1(i) = gmA(jiyuDo + 1) _
                    / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5 * gmA(jiyuDo)) _
                    * (1 + (0.8 * i + HScrollBar1.Value - 100 - heikin) ^ 2 / (jiyuDo * ((ramuda1 / jiyuDo) / n1))) _
                    ^ (-1 * (jiyuDo + 1) / 2)
                ' maxY1 is the density at its centre, where the bracketed factor equals 1. With
                ' maxY2 = 0, the posterior peak alone sets the scale.
                maxY2 = 0
                maxY1 = gmA(jiyuDo + 1) _
                    / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5 * gmA(jiyuDo))
                bluePen.Width = 0
            Else
                ' Prior curve: the same t density with ν0 = n0 - 1, location μ0 and squared scale
                ' (λ0/ν0)/n0.
                yY2(i) = gmA(prejiyuDo + 1) _
                    / ((prejiyuDo * Math.PI * (ramuda0 / prejiyuDo) / n0) ^ 0.5 * gmA(prejiyuDo)) _
                    * (1 + (0.8 * i + HScrollBar1.Value - 100 - preheikin) ^ 2 / (prejiyuDo * ((ramuda0 / prejiyuDo) / n0))) _
                    ^ (-1 * (prejiyuDo + 1) / 2)
                yY1(i) = gmA(jiyuDo + 1) _
                    / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5 * gmA(jiyuDo)) _
                    * (1 + (0.8 * i + HScrollBar1.Value - 100 - heikin) ^ 2 / (jiyuDo * ((ramuda1 / jiyuDo) / n1))) _
                    ^ (-1 * (jiyuDo + 1) / 2)
                ' Peak heights of both curves, taken at their centres.
                maxY2 = gmA(prejiyuDo + 1) _
                    / ((prejiyuDo * Math.PI * (ramuda0 / prejiyuDo) / n0) ^ 0.5 * gmA(prejiyuDo))
                maxY1 = gmA(jiyuDo + 1) _
                    / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5 * gmA(jiyuDo))
            End If
            X1(i) = 2 * i + 450
            X2(i) = 2 * i + 450

            ' Both curves are divided by the larger peak, mapped to 250 pixels plus a 50 margin,
            ' then flipped so larger values go up. The higher peak lands at y = 50 and zero lands
            ' at y = 300. If the prior peaks at 0.02 and the posterior at 0.05, the prior top is
            ' at 350 - (100 + 50) = 200.
            If maxY1 > maxY2 Then
                Y1(i) = CInt(yY1(i) / maxY1 * 250) + 50
                Y1(i) = 350 - Y1(i)
                Y2(i) = CInt(yY2(i) / maxY1 * 250) + 50
                Y2(i) = 350 - Y2(i)
            Else
                Y1(i) = CInt(yY1(i) / maxY2 * 250) + 50
                Y1(i) = 350 - Y1(i)
                Y2(i) = CInt(yY2(i) / maxY2 * 250) + 50
                Y2(i) = 350 - Y2(i)
            End If

            ' A line with equal ends marks a single point; the next loop joins neighbouring
            ' points.
            g2.DrawLine(bluePen, X2(i), Y2(i), X2(i), Y2(i))
            g.DrawLine(redPen, X1(i), Y1(i), X1(i), Y1(i))
        Next

        ' 250 segments connect the 251 points of each curve.
        For i = 0 To 249
            g.DrawLine(redPen, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            g2.DrawLine(bluePen, X2(i), Y2(i), X2(i + 1), Y2(i + 1))
        Next
        redPen.Dispose()
        bluePen.Dispose()
        g.Dispose()
        g2.Dispose()
        ' The 95% interval is centred on the posterior location.
        LabelKakushin.Text = Label100.Text
        ' t(ν) is the upper 2.5% point of Student's t with ν degrees of freedom (t(1) = 12.706);
        ' t(0) is a filler. Half-width = t(ν)·√((λ1/ν)/n1). With n0 = n = 2, μ0 = 0, x̄ = 10 and
        ' both sums of squares 100, ν = 3, λ1 = 300, n1 = 4, so the half-width is 3.1824·√25 ≈ 15.91.
        LabelKakushin2.Text = Math.Round(t(jiyuDo) * ((ramuda1 / jiyuDo) / n1) ^ 0.5, 4)
        ' Converts marker positions to axis values with the same 0.8·k + HScrollBar1.Value - 100
        ' rule as the curves. With the axis at 0, position 250 reads 100 and position 0 reads
        ' -100.
        LabelJogen.Text = Math.Round((TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value), 2)
        LabelKagen.Text = Math.Round(((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value), 2)
        Label200.Text = Math.Round((TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value), 2)
        Label201.Text = Math.Round(((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value), 2)
        Label202.Text = Math.Round((TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value), 2)
        Label203.Text = Math.Round(((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value), 2)

        ' Interval probabilities: each grid point from the lower marker to the upper one adds its
        ' density times the 0.8 grid step, a rectangle sum. With the markers at 0 and 250, the sum
        ' covers 251 rectangles, 200.8 axis units.
        Dim myuGo1 As Double = 0, myuGo As Double = 0
        Dim k As Integer
        For k = TrackBarKagen.Value To TrackBarJogen.Value
            myuGo1 += 0.8 * (gmA(jiyuDo + 1) _
                / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5 * gmA(jiyuDo))) _
                * (1 + (0.8 * k + HScrollBar1.Value - 100 - heikin) ^ 2 / (jiyuDo * ((ramuda1 / jiyuDo) / n1))) _
                ^ (-1 * (jiyuDo + 1) / 2)
            ' The prior sum uses ν0, μ0, λ0 and n0 in the same way; it is shown only when a prior
            ' is in use.
            myuGo += 0.8 * (gmA(prejiyuDo + 1) _
                / ((prejiyuDo * Math.PI * (ramuda0 / prejiyuDo) / n0) ^ 0.5 * gmA(prejiyuDo))) _
                * (1 + (0.8 * k + HScrollBar1.Value - 100 - preheikin) ^ 2 / (prejiyuDo * ((ramuda0 / prejiyuDo) / n0))) _
                ^ (-1 * (prejiyuDo + 1) / 2)
        Next

        ' Labelpost receives the posterior probability in both modes.
        Labelpost.Text = Math.Round(myuGo1, 4)
        If RadioButton1.Checked = False Then
            probValue.Text = Math.Round(myuGo, 4)
        Else
            probValue.Text = "***"
        End If

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The cap n + n0 ≤ 31 keeps jiyuDo = n + n0 - 1 at no more than 30, so gmA(jiyuDo + 1) and
        ' t(jiyuDo) stay inside their tables. Each spinner alone allows up to 29. Lowering the
        ' other spinner fires its own ValueChanged, which repaints too.
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown3.Value = 31 - NumericUpDown1.Value
        ' Repaints at once, so the curves use the new sample sizes.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Mirror of the handler above: here n is trimmed so that n + n0 stays at or below 31.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown1.Value = 31 - NumericUpDown3.Value
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each slider handler repaints, then reapplies the n + n0 ≤ 31 cap by trimming the prior size
    ''' in NumericUpDown3.
    ''' </summary>
    Private Sub maeHeikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown3.Value = 31 - NumericUpDown1.Value
    End Sub
    Private Sub maebunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown3.Value = 31 - NumericUpDown1.Value
    End Sub
    Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown3.Value = 31 - NumericUpDown1.Value
    End Sub

    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown3.Value = 31 - NumericUpDown1.Value
    End Sub

    Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown3.Value = 31 - NumericUpDown1.Value
    End Sub

    Private Sub Form3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown3.Value > 31 Then NumericUpDown3.Value = 31 - NumericUpDown1.Value
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The manual is looked up in the program's folder. Process.Start opens the file with its
        ' associated viewer.
        If System.IO.File.Exists(ManualPath) = False Then
            ' Shown when the manual file is absent; the message says the software may be installed
            ' wrongly or the file deleted.
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            System.Diagnostics.Process.Start(ManualPath)
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Closes only this form; its Closing handler runs first.
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        ' Shows versionD modally, so this form waits until it closes.
        versionD.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Warns that curve heights are rescaled, results are rounded, probabilities come from
        ' numeric integration and can differ from true values for some curve shapes, and the
        ' screen may flicker.
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" + vbCr _
               + "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" + vbCr _
               + "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、" _
               + "グラフ曲線の形によっては実際の値と大きく異なる場合があります。" + vbCr _
               + "本ソフトの操作時に画面がちらつくことがあります。" _
               + "健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することは" _
               + "やめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click

    End Sub

    ''' <summary>
    ''' Both this handler and TrackBarKagen_ValueChanged place both markers. Marker x = 450
    ''' + 2·value, the same pixel as curve point i = value.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
    End Sub


    Private Sub TrackBarKagen_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
    End Sub

    Private Sub TrackBarJogen_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarJogen.Scroll
        ' Keeps the lower marker at or below the upper one. Dragging the upper marker below the
        ' lower one pulls the lower one along, and its ValueChanged then repaints.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then TrackBarKagen.Value = TrackBarJogen.Value
    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarKagen.Scroll
        ' Mirror rule for the lower marker: it pushes the upper marker up.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then TrackBarJogen.Value = TrackBarKagen.Value
    End Sub


    ''' <summary>
    ''' Changing the mode repaints with the other set of parameters.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Restores defaults. RadioButton1 is checked first, so the repaints triggered by the later
    ''' value changes already run without the prior.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        RadioButton1.Checked = True
        HScrollBar1.Value = 0
        LabelmaeHeikin.Text = "***"
        Labelmaebunsan.Text = "***"
        Labelkansokuheikin.Text = 0
        Labelheihouwa.Text = 100
        LabelKagen.Text = -100
        LabelJogen.Text = 100
        probValue.Text = "***"

        ' Ranges are reset before values, so 0 is inside the range even if the axis had been moved
        ' far away. With the axis at 0, each mean range is -100.0..100.0.
        maeHeikinBar.Minimum = -1000
        maeHeikinBar.Maximum = 1000
        maeHeikinBar.Value = 0
        maeshakuBar.Value = 100
        kansokuheikinBar.Minimum = -1000
        kansokuheikinBar.Maximum = 1000
        kansokuheikinBar.Value = 0
        heihouwaBar.Value = 100
        ' Markers return to the full width: with the axis at 0, position 250 reads 100 and
        ' position 0 reads -100, matching the captions set above.
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0
        ' n0 is set before n; with both at 2, their sum stays well below the cap of 31.
        NumericUpDown3.Value = 2
        NumericUpDown1.Value = 2

    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Win32 BitBlt from gdi32, used by CaptureControl to copy pixels between device contexts.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Raster operation code that makes BitBlt copy the source pixels unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' Shared by PrintForm and PrintDocument1_PrintPage: set before printing, drawn by the page
    ''' handler, and disposed afterwards.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' The form is captured before the print dialog opens, so the image shows the form as it was.
    ''' Print raises PrintPage, which draws memoryImage. The bitmap, document and dialog are
    ''' disposed whether the user confirms or cancels.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)
        'イメージを取得
        memoryImage = CaptureControl(frm)
        'PrintDocumentオブジェクトの作成
        Dim pd As New System.Drawing.Printing.PrintDocument()
        ' The handler is attached here, with no Handles clause, because a new PrintDocument is
        ' created on each call.
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage

        'プリントダイアログの作成
        Dim dlg As New PrintDialog()
        dlg.Document = pd
        If dlg.ShowDialog() = DialogResult.OK Then
            '印刷する
            pd.Print()
        End If
        memoryImage.Dispose()
        pd.Dispose()
        dlg.Dispose()
    End Sub

    Private Sub switch_Click(sender As Object, e As EventArgs) Handles switch.Click

        ' count runs 1 → 0 → 1, starting at 1. At 0 the Japanese texts are applied and at 1 the
        ' English texts. Any other value only resets the counter.
        If count = 0 Then
            count += 1
            switch.Text = "日/英"
            ' Fonts are rebuilt for each caption; the last argument is the GDI character-set byte.
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label14.Text = "事前情報の標本数ｎ"
            Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "観測値の偏差平方和S"
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "観測値標本数　ｎ"
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Text = "平均μと分散σ　についての事前情報が自然共役事前分布(平均μ　分散σ　 の正規分布と、自由度ν　、尺度母数λ　の逆カイ二乗分布の積)として得られている場合。　　　　　　　　ただし、σ ×ν = s　=λ　,　ν = n - 1"
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Text = "平均μについての事前情報が全くない場合"
            Button5.Text = "説明書を見る"
            Button6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button6.Text = "Menuにもどる"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            Button8.Text = "note"

            Label4.Text = "(赤線は一般化ｔ分布で表示）"
            Label4.Location = New Point(192, 462)
            Label3.Text = "（青線）"
            Label3.Location = New Point(192, 401)
            Label2.Text = "母集団の平均μの周辺事後分布："
            Label1.Text = "母集団の平均μの周辺事前分布："
            Label16.Text = "の標準ｔ分布に従う。"
            Label6.Text = "は自由度"
            Labela.Text = "(μ－("
            Labelb.Text = "))/（（"
            Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label17.Text = "観測値の平均　x"
            Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label21.Text = "事前情報の偏差平方和ｓ"
            Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label23.Text = "事前分布の平均μ"
            ' The Japanese layout shows this block of labels, which the English branch hides;
            ' Label57 stays hidden in both.
            Label5.Visible = True
            Label38.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label37.Visible = True
            Label36.Visible = True
            Label31.Visible = True
            Label41.Visible = True
            Label7.Visible = True
            Label13.Visible = True
            Label28.Visible = True
            Label20.Visible = True
            Label22.Visible = True
            Label24.Visible = True
            Label12.Visible = True
            Label30.Visible = True
            Label57.Visible = False
            Label33.Visible = True
            Label32.Visible = True
            Label29.Visible = True
            Label18.Text = "事後分布の95％確信区間"
            Label26.Text = "範囲上限"
            Label27.Text = "範囲下限"
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = "の範囲で存在する確率≒"
            Label55.Text = "と"
            Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = "の範囲で存在する確率≒"
            Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "と"
            Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label58.Text = "事後分布で平均μが"
            Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label59.Text = "事前分布で平均μが"
            Button15.Text = "初期表示"
            Label46.Text = "グラフ横軸をずらす"
            Label51.Text = "(μ－("
            Label54.Text = "の標準ｔ分布に従う。"
            Label56.Text = "は自由度"
            ButtonPO.Text = "画面を印刷する"
            ' Label43's x position depends on the language: 107 here and 127 in English.
            Label43.Location = New System.Drawing.Point(107, 308)
            Label43.Name = "Label43"
            Label43.Size = New System.Drawing.Size(16, 6)

            Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "＝事前情報の標本不偏分散×(ｎ　 －１)"
            Label52.Text = "＝観測値の標本不偏分散×(nー1)"

            Me.Text = "正規母集団の平均と分散が未知で、平均を推測する"

        ElseIf count = 1 Then
            switch.Text = "JPN/EN"
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Select one of the following"
            Label14.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label14.Text = "Prior sample size : ｎo"
            Label11.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "Sum of squared deviations (observed)： S^2"
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "Observed sample size：ｎ"
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Text = "Prior information on mean and variance is obtained as a natural conjugate prior distribution, N(μo, σo^2)・X^(-2)(νo,λo).　σo^2 ×νo = so^2　=λo　,　νo = no - 1.    χ^(-2)(νo, λo) is Inverse chi-square distribution. νo: DOF , λo: scale.  (DOF: degrees of freedom). "
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Text = "No prior information on mean μ"
            Button5.Text = "Instructions"
            Button6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button6.Text = "Back to Menu"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            Button8.Text = "Note"

            Label4.Text = "(Generalized Student's t-distribution）"
            ' Label3 and Label4 move to x = 245 in English, against 192 in Japanese, and Label3 is
            ' coloured blue.
            Label4.Location = New Point(245, 462)
            Label3.ForeColor = Color.Blue
            Label3.Location = New Point(245, 401)
            Label3.Text = "（Blue）"
            Label2.Text = "marginal post. distribution of μ of population："
            Label1.Text = "marginal prior distribution of μ of population："
            Label16.Text = ", Student's t-Distribution"
            Label6.Text = "～DOF："
            Labela.Text = "(μ－("
            Labelb.Text = "))/（（"
            Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label17.Text = "Mean of observed values：x"
            Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label21.Text = "Sum of squared deviations (prior)： ｓo^2"
            Label23.Font = New System.Drawing.Font("MS UI Gothic", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label23.Text = "μo of prior distribution"
            Label5.Visible = False
            Label38.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label37.Visible = False
            Label36.Visible = False
            Label31.Visible = False
            Label41.Visible = False
            Label7.Visible = False
            Label13.Visible = False
            Label28.Visible = False
            Label20.Visible = False
            Label22.Visible = False
            Label24.Visible = False
            Label12.Visible = False
            Label30.Visible = False
            Label57.Visible = False
            Label33.Visible = False
            Label32.Visible = False
            Label29.Visible = False
            Label18.Text = "95％CI of post.distribution："
            Label26.Text = "Upper limit"
            Label27.Text = "Lower limit"
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = ", the probability of μ≒"
            Label55.Text = "～"
            Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = ", the probability of μ≒"
            Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "～"
            Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label58.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label58.Text = "In the post. dist., in the range of"
            Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label59.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label59.Text = "In the prior dist., in the range of"
            Button15.Text = "Refresh"
            Label46.Text = "Move axis ←→"
            Label51.Text = "(μ－("
            Label54.Text = ", Student's t-Distribution"
            Label56.Text = "～DOF："
            ButtonPO.Text = "Print"
            Label43.Location = New System.Drawing.Point(127, 308)
            Label43.Name = "Label43"
            Label43.Size = New System.Drawing.Size(16, 6)

            Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "＝事前情報の標本不偏分散×(ｎ　 －１)"
            Label52.Text = "＝観測値の標本不偏分散×(nー1)"

            Me.Text = "Inference of μ with unknown μ and σ^2 " & " (μ: mean, σ^2: variance )"
            ' Reset so that the next click takes the Japanese branch.
            count = 0
        Else
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Copies the control's client area, as it currently appears, into a new bitmap of the same
    ''' size, which the caller then owns. Each device context taken with GetHdc is released before
    ''' its Graphics is disposed, because a Graphics object is locked while its HDC is held.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのグラフィックスオブジェクトを取得
        Dim srcg As Graphics = ctrl.CreateGraphics()
        '描画先とするImageオブジェクトを作成する
        Dim canvas As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, srcg)
        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim g As Graphics = Graphics.FromImage(canvas)

        '画面イメージをコピーする
        Dim hdcSrc As IntPtr = srcg.GetHdc()
        Dim hdcDest As IntPtr = g.GetHdc()
        ' Copies canvas.Width × canvas.Height pixels from the control's origin to the bitmap's
        ' origin.
        BitBlt(hdcDest, 0, 0, canvas.Width, canvas.Height, hdcSrc, 0, 0, SRCCOPY)
        srcg.ReleaseHdc(hdcSrc)
        g.ReleaseHdc(hdcDest)

        g.Dispose()
        srcg.Dispose()

        Return canvas
    End Function
    ''' <summary>
    ''' Prints the captured image at 75% of its pixel size, offset by 35 from the page's top-left
    ''' corner: a 1000 × 700 capture is drawn at 750 × 525.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim wid As Integer = memoryImage.Width
        Dim hgt As Integer = memoryImage.Height

        wid = CInt(wid * 0.75)
        hgt = CInt(hgt * 0.75)
        'e.MarginBoundsを使用すると余白の設定が必要なので、この場合は使えない
        e.Graphics.DrawImage(memoryImage, 35, 35, wid, hgt)
    End Sub

    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click
        ' Any error from capture, dialog or printing ends the click with a message.
        On Error GoTo L0

        ' PrintForm disposes its own bitmap when it completes.
        Call PrintForm(Me)
        Exit Sub

L0:
        MessageBox.Show(Err.Description)
        ' Releases the captured bitmap if the error came before PrintForm disposed it.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()

    End Sub
End Class
