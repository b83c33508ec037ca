' Draws the distribution of the difference between two groups' means for two quantities, x and y,
' as curves of the Student t shape, and reports each curve's centre, a t-times-root-scale width
' and the area between two slider bounds. All computation happens in the Paint handler. It reads
' every slider and spin box into the shared fields, then works from either the observed values
' alone (RadioButton1) or the observed values merged with prior settings (RadioButton2). It
' samples each curve on 251 grid points, scales all curves to a common pixel height and integrates
' them with the trapezoid rule. The other handlers call Refresh to rerun that Paint, or keep the
' two range track bars ordered and their marker panels aligned.
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' presamSu/presamSu2 are the prior counts from NumericUpDown01/02, and sampleSu/sampleSu2 are
    ''' the observed counts from NumericUpDown1/2. In RadioButton1 mode Paint zeroes presamSu and
    ''' overwrites sampleSu with the combined count, but every Paint rereads all four first, so
    ''' nothing carries over between repaints.
    ''' </summary>
    Private presamSu As Long, presamSu2 As Long, sampleSu As Long, sampleSu2 As Long
    Private prejiyuDo As Long, jiyuDo As Long
    Private HS As Integer
    ''' <summary>
    ''' Peak heights of the two prior curves (premax) and the two posterior curves (max), used to
    ''' pick the common vertical scale.
    ''' </summary>
    Private maxY1 As Double, maxY2 As Double, premaxY1 As Double, premaxY2 As Double
    Private ramudax As Double, ramuday As Double, jizenmaeshaku As Double, jizenmaeshaku2 As Double
    Private jigoMenseki As Double, jigoMenseki2 As Double, jizenMenseki As Double, jizenMenseki2 As Double
    Private heikinx As Double, heikiny As Double, heikinxx As Double, heikinyy As Double
    Private Pprheikix As Double, Pprheikiy As Double
    Private prheiki1x As Double, prheiki1y As Double, prheiki2x As Double, prheiki2y As Double
    Private kanheiki1x As Double, kanheiki1y As Double, kanheiki2x As Double, kanheiki2y As Double
    Private maeshaku1x As Double, maeshaku1y As Double, maeshaku2x As Double, maeshaku2y As Double
    Private hhoWa1x As Double, hhoWa1y As Double, hhoWa2x As Double, hhoWa2y As Double
    Private n As Double, nn As Double

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub 周辺事後平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Every mean slider gets the range HScrollBar2.Value*10 ± 1000 in tenths. With HScrollBar2
        ' at 50, the range is -500..1500, which gives means -50.0..150.0 after the /10 below.
        kansokuheikinBar1x.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        kansokuheikinBar1x.Maximum = (100 * 10) + HScrollBar2.Value * 10
        kansokuheikinBar1y.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        kansokuheikinBar1y.Maximum = (100 * 10) + HScrollBar2.Value * 10

        kansokuheikinBar2x.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        kansokuheikinBar2x.Maximum = (100 * 10) + HScrollBar2.Value * 10
        kansokuheikinBar2y.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        kansokuheikinBar2y.Maximum = (100 * 10) + HScrollBar2.Value * 10

        maeHeikinBar1x.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        maeHeikinBar1x.Maximum = (100 * 10) + HScrollBar2.Value * 10
        maeHeikinBar1y.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        maeHeikinBar1y.Maximum = (100 * 10) + HScrollBar2.Value * 10

        maeHeikinBar2x.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        maeHeikinBar2x.Maximum = (100 * 10) + HScrollBar2.Value * 10
        maeHeikinBar2y.Minimum = -1 * (100 * 10) + HScrollBar2.Value * 10
        maeHeikinBar2y.Maximum = (100 * 10) + HScrollBar2.Value * 10

        sampleSu = NumericUpDown1.Value
        sampleSu2 = NumericUpDown2.Value
        presamSu = NumericUpDown01.Value
        presamSu2 = NumericUpDown02.Value

        ' Slider values are stored in tenths, so dividing by 10 gives means with one decimal
        ' place.
        kanheiki1x = kansokuheikinBar1x.Value / 10
        kanheiki1y = kansokuheikinBar1y.Value / 10
        kanheiki2x = kansokuheikinBar2x.Value / 10
        kanheiki2y = kansokuheikinBar2y.Value / 10

        hhoWa1x = heihouwaBar1x.Value  '事後平均
        hhoWa1y = heihouwaBar1y.Value
        hhoWa2x = heihouwaBar2x.Value
        hhoWa2y = heihouwaBar2y.Value

        n = NumericUpDown1.Value  '事後平均
        nn = NumericUpDown1.Value

        Labelkansokuheikin1x.Text = kansokuheikinBar1x.Value / 10
        Labelkansokuheikin1y.Text = kansokuheikinBar1y.Value / 10
        Labelkansokuheikin2x.Text = kansokuheikinBar2x.Value / 10
        Labelkansokuheikin2y.Text = kansokuheikinBar2y.Value / 10
        Labelheihouwa1x.Text = heihouwaBar1x.Value
        Labelheihouwa1y.Text = heihouwaBar1y.Value
        Labelheihouwa2x.Text = heihouwaBar2x.Value
        Labelheihouwa2y.Text = heihouwaBar2y.Value


        '以下2行はグラフを描くときに必要
        Dim g1 As Graphics = CreateGraphics()
        Dim pen1 As New Pen(Color.Pink, 2)
        ' Each CreateGraphics call returns a separate Graphics for the form's surface. All four,
        ' and the four pens, are disposed at the end of this handler, so any early exit added in
        ' between must dispose them too.
        Dim g2 As Graphics = CreateGraphics()
        Dim pen2 As New Pen(Color.Red, 2)
        Dim g3 As Graphics = CreateGraphics()
        Dim pen3 As New Pen(Color.LightBlue, 2)
        Dim g4 As Graphics = CreateGraphics()
        Dim pen4 As New Pen(Color.Blue, 2)

        ' HS centres the plotted grid: grid point i sits at 0.8*i + HS - 100, covering HS-100 to
        ' HS+100 in 251 steps.
        HS = HScrollBar1.Value   '真値
        Labelmid.Text = HS
        Labelright.Text = HS + 100
        Labelleft.Text = HS - 100
        ' A track bar value maps to the same x as grid index of that value. For example,
        ' TrackBarJogen 200 with HS 0 gives 200*0.8 - 100 = 60.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率

        ' Placeholder only; both mode branches reassign the peaks inside their loops before
        ' comparing them.
        maxY1 = 1   '事後平均
        maxY2 = 1

        If RadioButton2.Checked = True Then
            prheiki1x = maeHeikinBar1x.Value / 10
            prheiki1y = maeHeikinBar1y.Value / 10
            prheiki2x = maeHeikinBar2x.Value / 10
            prheiki2y = maeHeikinBar2y.Value / 10

            ' Centre of the prior curve: the difference of the two groups' prior means.
            Pprheikix = prheiki1x - prheiki2x     '事後事前
            Pprheikiy = prheiki1y - prheiki2y

            maeshaku1x = maeshakuBar0111.Value
            maeshaku1y = maeshakuBar0122.Value
            maeshaku2x = maeshakuBar0211.Value
            maeshaku2y = maeshakuBar0222.Value


            ' Prior degrees of freedom are the two prior counts minus 3. For example, 10 + 10 - 3
            ' = 17.
            prejiyuDo = presamSu + presamSu2 - 3

            ' Posterior degrees of freedom add the observed counts: 10+10+30+30-3 = 77. atoJiyu
            ' below repeats the same sum as an Integer for display.
            jiyuDo = NumericUpDown1.Value + NumericUpDown2.Value + presamSu + presamSu2 - 3

            Dim atoJiyu As Integer = NumericUpDown1.Value + NumericUpDown2.Value + presamSu + presamSu2 - 3

            LabelatoJiyu1.Text = atoJiyu	' にかかる自由度
            LabelatoJiyu2.Text = atoJiyu	' にかかる自由度

            ' Each group's posterior mean is the count-weighted blend of prior and observed mean.
            ' With prior count 10 at 0 and observed count 30 at 4, the blend is (0 + 120)/40 = 3.
            ' The two groups' blends are then subtracted.
            heikinxx = (presamSu * prheiki1x + sampleSu * kanheiki1x) / (presamSu + sampleSu) - (presamSu2 * prheiki2x + sampleSu2 * kanheiki2x) / (presamSu2 + sampleSu2)     '事後事前
            heikinyy = (presamSu * prheiki1y + sampleSu * kanheiki1y) / (presamSu + sampleSu) - (presamSu2 * prheiki2y + sampleSu2 * kanheiki2y) / (presamSu2 + sampleSu2)     '事後事前


            ' The scale numerator sums both prior scales, both observed sums of squares and, per
            ' group, a term that grows with the squared gap between observed and prior mean,
            ' weighted by p*n/(p+n).
            ramudax = maeshaku1x + maeshaku2x + hhoWa1x + hhoWa2x + (presamSu * sampleSu) / (presamSu + sampleSu) * ((kanheiki1x - prheiki1x) * (kanheiki1x - prheiki1x)) + (presamSu2 * sampleSu2) / (presamSu2 + sampleSu2) * (kanheiki2x - prheiki2x) * (kanheiki2x - prheiki2x)  '事後事前
            ramuday = maeshaku1y + maeshaku2y + hhoWa1y + hhoWa2y + (presamSu * sampleSu) / (presamSu + sampleSu) * ((kanheiki1y - prheiki1y) * (kanheiki1y - prheiki1y)) + (presamSu2 * sampleSu2) / (presamSu2 + sampleSu2) * (kanheiki2y - prheiki2y) * (kanheiki2y - prheiki2y)  '事後事前

            ' Divides by ((p1+n1)(p2+n2)(N-5))/N, where N is all four counts. If N is 5 the
            ' denominator is zero and the Double result becomes infinite or NaN.
            ramudax = ramudax * (presamSu + sampleSu + presamSu2 + sampleSu2) / ((presamSu + sampleSu) * (presamSu2 + sampleSu2) * (presamSu + sampleSu + presamSu2 + sampleSu2 - 5))  '事後事前
            ramuday = ramuday * (presamSu + sampleSu + presamSu2 + sampleSu2) / ((presamSu + sampleSu) * (presamSu2 + sampleSu2) * (presamSu + sampleSu + presamSu2 + sampleSu2 - 5))  '事後事前

            LabelmaeHeikin1x.Text = maeHeikinBar1x.Value / 10
            LabelmaeHeikin1y.Text = maeHeikinBar1y.Value / 10
            LabelmaeHeikin2x.Text = maeHeikinBar2x.Value / 10
            LabelmaeHeikin2y.Text = maeHeikinBar2y.Value / 10

            LabelmJiyu1.Text = prejiyuDo
            LabelmJiyu2.Text = prejiyuDo

            Labelmaeshaku1x.Text = maeshakuBar0111.Value
            Labelmaeshaku1y.Text = maeshakuBar0122.Value
            Labelmaeshaku2x.Text = maeshakuBar0211.Value
            Labelmaeshaku2y.Text = maeshakuBar0222.Value

            ' Prior scale uses the same pattern with prior values only. For example, with scales
            ' summing to 300, counts 10 and 10 and prejiyuDo 17: 300*20/(100*15) = 4. prejiyuDo of
            ' 2 makes the denominator zero.
            jizenmaeshaku = (maeshaku1x + maeshaku2x) * (presamSu + presamSu2) / ((presamSu * presamSu2) * (prejiyuDo - 2))  '事前事前
            jizenmaeshaku2 = (maeshaku1y + maeshaku2y) * (presamSu + presamSu2) / ((presamSu * presamSu2) * (prejiyuDo - 2))  '事前事前

            LabelmaeKakushin.Text = Math.Round(Pprheikix, 4)  '事前事前
            LabelmaeKakushin12.Text = Math.Round(Pprheikiy, 4)  '事前事後


            ' Width shown next to the centre: t(prejiyuDo) multiplied by the square root of the
            ' scale, rounded to 4 places.
            LabelmaeKakushin2.Text = Math.Round(t(prejiyuDo) * (jizenmaeshaku) ^ 0.5, 4)  '事前事前  
            LabelmaeKakushin22.Text = Math.Round(t(prejiyuDo) * (jizenmaeshaku2) ^ 0.5, 4)  '事前事後  

            LabelKakushin.Text = Math.Round(heikinxx, 4) '事後事前
            LabelKakushin12.Text = Math.Round(heikinyy, 4) '事後事前

            LabelKakushin2.Text = Math.Round(t(jiyuDo) * (ramudax) ^ 0.5, 4) '事後事前
            LabelKakushin22.Text = Math.Round(t(jiyuDo) * (ramuday) ^ 0.5, 4) '事後事前


            Label1001.Text = ramudax
            Label1002.Text = ramuday


            Labelp1001.Text = jizenmaeshaku
            Labelp1002.Text = jizenmaeshaku2

            ' Samples all four curves at the 251 grid points. The same index i also drives the
            ' pixel x, so curve data and drawing stay aligned.
            For i = 0 To 250       '事後平均
                ' Student t shaped curve: gmGM(df)/sqrt(df*π*scale) times (1 +
                ' (x-centre)²/(df*scale))^(-(df+1)/2). At x = centre the bracket is 1, so the peak
                ' on the next line is the coefficient alone and does not depend on i.
                preyY1(i) = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku) ^ 0.5) * (1 + (0.8 * i + HS - 100 - Pprheikix) * (0.8 * i + HS - 100 - Pprheikix) / (prejiyuDo * jizenmaeshaku)) ^ (-1 * (prejiyuDo + 1) / 2)     '事前事前
                premaxY1 = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku) ^ 0.5)
                preyY2(i) = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku2) ^ 0.5) * (1 + (0.8 * i + HS - 100 - Pprheikiy) * (0.8 * i + HS - 100 - Pprheikiy) / (prejiyuDo * jizenmaeshaku2)) ^ (-1 * (prejiyuDo + 1) / 2) '事前事後
                premaxY2 = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * jizenmaeshaku2) ^ 0.5)

                yY1(i) = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramudax) ^ 0.5) * (1 + (0.8 * i + HS - 100 - heikinxx) * (0.8 * i + HS - 100 - heikinxx) / (jiyuDo * ramudax)) ^ (-1 * (jiyuDo + 1) / 2)   '事後事前
                maxY1 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramudax) ^ 0.5)
                yY2(i) = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuday) ^ 0.5) * (1 + (0.8 * i + HS - 100 - heikinyy) * (0.8 * i + HS - 100 - heikinyy) / (jiyuDo * ramuday)) ^ (-1 * (jiyuDo + 1) / 2)   '事後事前
                maxY2 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuday) ^ 0.5)

                ' Pixel x runs 450 to 950, two pixels per grid step. For example, i = 125 lands at
                ' 700, the position of x = HS.
                X1(i) = 2 * i + 450   '事後平均
                X2(i) = 2 * i + 450


                '1行ごとにグラフを描く
                If premaxY1 >= premaxY2 And premaxY1 >= maxY1 And premaxY1 >= maxY2 Then    '事前事前事前前の縦軸が最大なら
                    ' The tallest peak maps to pixel y 50 and zero maps to 300, because y = 350 -
                    ' (CInt(v/max*250) + 50). A value half the peak gives CInt(125) + 50 = 175, so
                    ' it is drawn at 175.
                    preY1(i) = CInt(preyY1(i) / premaxY1 * 250) + 50   '2.5倍前後で調整（最大が2.5倍を超えれば逆の選択肢に）
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt(preyY2(i) / premaxY1 * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt(yY1(i) / premaxY1 * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt(yY2(i) / premaxY1 * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If

                ' The four tests are not exclusive. On a tie more than one block runs, but they
                ' divide by equal peaks, so the result is the same.
                If premaxY2 >= premaxY1 And premaxY2 >= maxY1 And premaxY2 >= maxY2 Then    '前の縦軸が最大なら
                    preY1(i) = CInt(preyY1(i) / premaxY2 * 250) + 50   '2.5倍前後で調整（最大が2.5倍を超えれば逆の選択肢に）
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt(preyY2(i) / premaxY2 * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt(yY1(i) / premaxY2 * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt(yY2(i) / premaxY2 * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If

                If maxY1 >= premaxY1 And maxY1 >= premaxY2 And maxY1 >= maxY2 Then    '後の縦軸が最大なら
                    preY1(i) = CInt(preyY1(i) / maxY1 * 250) + 50   '2.5倍前後で調整（最大が2.5倍を超えれば逆の選択肢に）
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt(preyY2(i) / maxY1 * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt(yY1(i) / maxY1 * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt(yY2(i) / maxY1 * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If

                If maxY2 >= premaxY1 And maxY2 >= premaxY2 And maxY2 >= maxY1 Then    '後の縦軸が最大なら
                    preY1(i) = CInt(preyY1(i) / maxY2 * 250) + 50  '2.5倍前後で調整（最大が2.5倍を超えれば逆の選択肢に）
                    preY1(i) = 350 - preY1(i)
                    preY2(i) = CInt(preyY2(i) / maxY2 * 250) + 50
                    preY2(i) = 350 - preY2(i)
                    Y1(i) = CInt(yY1(i) / maxY2 * 250) + 50
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt(yY2(i) / maxY2 * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If

                ' A zero-length line marks a single point. The segments joining neighbouring
                ' points are drawn in the next loop.
                g1.DrawLine(pen1, X2(i), preY2(i), X2(i), preY2(i))
                g3.DrawLine(pen3, X1(i), preY1(i), X1(i), preY1(i))
            Next    '事後平均

            ' Stops at 249 because each step joins point ii to point ii+1, and the last point is
            ' 250.
            For ii = 0 To 249
                g1.DrawLine(pen1, X1(ii), preY1(ii), X1(ii + 1), preY1(ii + 1))
                g3.DrawLine(pen3, X2(ii), preY2(ii), X2(ii + 1), preY2(ii + 1))
            Next

            '事後平均
            jigoMenseki = 0
            ' Areas must restart at zero on each Paint because the fields keep the previous
            ' repaint's totals.
            jizenMenseki = 0
            jigoMenseki2 = 0
            jizenMenseki2 = 0
            ' Track bar values index the grid directly, so the loop sums the trapezoids between
            ' the lower and upper bound. When the two bars are equal the range is empty and every
            ' area stays 0.
            For menseki = Me.TrackBarKagen.Value To Me.TrackBarJogen.Value - 1
                ' 80/100 is the grid step of 0.8. Each trapezoid adds 0.8 times the mean of the
                ' two neighbouring heights.
                jigoMenseki = jigoMenseki + 80 / 100 * (yY1(menseki) * 1 / 2 + yY1(menseki + 1) * 1 / 2)     '事後事前
                jizenMenseki = jizenMenseki + 80 / 100 * (preyY1(menseki) * 1 / 2 + preyY1(menseki + 1) * 1 / 2)     '事前事前（事後事前と同じならエラーでる）

                jigoMenseki2 = jigoMenseki2 + 80 / 100 * (yY2(menseki) * 1 / 2 + yY2(menseki + 1) * 1 / 2)     '事後事後
                jizenMenseki2 = jizenMenseki2 + 80 / 100 * (preyY2(menseki) * 1 / 2 + preyY2(menseki + 1) * 1 / 2)     '事前事後（事後事後と同じならエラーでる）

            Next

            ' Caps the numeric sum at 1 so the displayed probability never exceeds 1. Only the
            ' posterior areas are capped.
            If jigoMenseki > 1 Then
                jigoMenseki = 1
            End If
            If jigoMenseki2 > 1 Then
                jigoMenseki2 = 1
            End If

            postValue.Text = Math.Round(jigoMenseki, 4)    '事後事前
            postValue2.Text = Math.Round(jigoMenseki2, 4)    '事後事後

            proValue.Text = Math.Round(jizenMenseki, 4)     '事前事前（事後事前と同じ値）
            proValue2.Text = Math.Round(jizenMenseki2, 4)     '事前事後（事後事後と同じ値）
        End If
        'グラフ事後事後
        If RadioButton1.Checked = True Then
            ' No prior count applies in this mode. Paint reloads presamSu from NumericUpDown01 on
            ' the next run.
            presamSu = 0

            heikinx = kanheiki1x - kanheiki2x     '事後事後
            heikiny = kanheiki1y - kanheiki2y


            ' sampleSu now holds the combined observed count N = n1 + n2, which the scale and
            ' degrees of freedom below rely on.
            sampleSu = NumericUpDown1.Value + NumericUpDown2.Value

            ' For example, counts 10 and 10 give 20 - 3 = 17 degrees of freedom.
            jiyuDo = sampleSu - 3   '事後事後


            LabelatoJiyu1.Text = jiyuDo	' にかかる自由度
            LabelatoJiyu2.Text = jiyuDo	' にかかる自由度


            ' By precedence, the divisor is n1*n2*(N-5)/N. For example, with sums of squares
            ' totalling 300 and n1 = n2 = 10: 300*20/(100*15) = 4. N = 5 makes it divide by zero.
            ramudax = (hhoWa1x + hhoWa2x) / ((NumericUpDown1.Value * NumericUpDown2.Value) / sampleSu * (sampleSu - 5))    '事後事後
            ramuday = (hhoWa1y + hhoWa2y) / ((NumericUpDown1.Value * NumericUpDown2.Value) / sampleSu * (sampleSu - 5))    '事後事後

            Label1001.Text = ramudax
            Label1002.Text = ramuday


            ' Prior-related labels show asterisks because this mode uses no prior input.
            LabelmaeHeikin1x.Text = "****"
            LabelmaeHeikin1y.Text = "****"
            Labelmaeshaku1x.Text = "***"
            Labelmaeshaku1y.Text = "***"
            LabelmaeHeikin2x.Text = "****"
            LabelmaeHeikin2y.Text = "****"
            Labelmaeshaku2x.Text = "***"
            Labelmaeshaku2y.Text = "***"
            LabelmJiyu1.Text = "***"
            LabelmJiyu2.Text = "***"
            LabelmaeKakushin.Text = "***"
            LabelmaeKakushin12.Text = "***"

            LabelKakushin.Text = Math.Round(heikinx, 4)    '事後事後
            LabelKakushin12.Text = Math.Round(heikiny, 4)    '事後事後
            LabelmaeKakushin2.Text = "***"
            LabelmaeKakushin22.Text = "***"

            LabelKakushin2.Text = Math.Round(t(jiyuDo) * (ramudax) ^ 0.5, 4)    '事後事後
            LabelKakushin22.Text = Math.Round(t(jiyuDo) * (ramuday) ^ 0.5, 4)    '事後事後

            For i = 0 To 250

                ' Prior curve heights are zeroed and their pixel arrays are not recomputed, so
                ' only the posterior curves are drawn in this mode.
                preyY1(i) = 0      '取りあえず事後平均と事前平均は見えないように０に  
                preyY2(i) = 0      '取りあえず事後平均と事前平均は見えないように０に  

                yY1(i) = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramudax) ^ 0.5) * (1 + (0.8 * i + HS - 100 - heikinx) * (0.8 * i + HS - 100 - heikinx) / (jiyuDo * ramudax)) ^ (-1 * (jiyuDo + 1) / 2)   '事後事後
                maxY1 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramudax) ^ 0.5)
                yY2(i) = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuday) ^ 0.5) * (1 + (0.8 * i + HS - 100 - heikiny) * (0.8 * i + HS - 100 - heikiny) / (jiyuDo * ramuday)) ^ (-1 * (jiyuDo + 1) / 2)   '事後事後
                maxY2 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * ramuday) ^ 0.5)

                X1(i) = 2 * i + 450
                X2(i) = 2 * i + 450

                '1行ごとにグラフを描く
                If maxY1 > maxY2 Then    '後の縦軸が最大なら
                    ' Only the two posterior peaks compete here. The Else branch also takes the
                    ' tie, scaling by maxY2, which equals maxY1.
                    Y1(i) = CInt(yY1(i) / maxY1 * 250) + 50   '2.5倍前後で調整（最大が2.5倍を超えれば逆の選択肢に）
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt(yY2(i) / maxY1 * 250) + 50
                    Y2(i) = 350 - Y2(i)
                Else    '前の縦軸が最大なら
                    Y1(i) = CInt(yY1(i) / maxY2 * 250) + 50   '2.5倍前後で調整（最大が2.5倍を超えれば逆の選択肢に）
                    Y1(i) = 350 - Y1(i)
                    Y2(i) = CInt(yY2(i) / maxY2 * 250) + 50
                    Y2(i) = 350 - Y2(i)
                End If
            Next

            ' Reset for the same reason as in the prior mode: the fields keep the previous
            ' repaint's totals.
            jigoMenseki = 0

            jigoMenseki2 = 0


            For menseki = Me.TrackBarKagen.Value To Me.TrackBarJogen.Value - 1
                jigoMenseki = jigoMenseki + 80 / 100 * (yY1(menseki) * 1 / 2 + yY1(menseki + 1) * 1 / 2)

                jigoMenseki2 = jigoMenseki2 + 80 / 100 * (yY2(menseki) * 1 / 2 + yY2(menseki + 1) * 1 / 2)

            Next

            If jigoMenseki > 1 Then
                jigoMenseki = 1
            End If

            If jigoMenseki2 > 1 Then
                jigoMenseki2 = 1
            End If

            postValue.Text = Math.Round(jigoMenseki, 4)
            postValue2.Text = Math.Round(jigoMenseki2, 4)
            ' No prior curve exists in this mode, so its probability labels show asterisks.
            proValue.Text = "***"
            proValue2.Text = "***"

        End If

        ' Both modes draw the posterior curves here from X1/X2 and Y1/Y2 as left by whichever
        ' branch ran.
        For i = 0 To 250

            g2.DrawLine(pen2, X2(i), Y2(i), X2(i), Y2(i))
            g4.DrawLine(pen1, X1(i), Y1(i), X1(i), Y1(i))
        Next
        For ii = 0 To 249
            g2.DrawLine(pen2, X1(ii), Y1(ii), X1(ii + 1), Y1(ii + 1))
            g4.DrawLine(pen4, X2(ii), Y2(ii), X2(ii + 1), Y2(ii + 1))
        Next

        ' Range labels are set again after drawing with the same formula as above, including the
        ' prior-side and posterior-side copies.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率

        LabelmaeHanniU1.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelmaeHanniL1.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelmaeHanniU2.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelmaeHanniL2.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率

        LabelHanniU1.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelHanniL1.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelHanniU2.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率
        LabelHanniL2.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)    '事後確率

        ' Releases the pens and the four Graphics objects created at the top of this handler.
        pen1.Dispose()
        pen2.Dispose()
        pen3.Dispose()
        pen4.Dispose()
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()

    End Sub

    ''' <summary>
    ''' Repaint so Paint recomputes everything from the current control values.
    ''' </summary>
    Private Sub maebunsanBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Repaints once more while the form is closing.
    ''' </summary>
    Private Sub Form17_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Opens the manual file at ManualPath, or shows a not-found message when the file is missing.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The manual is looked up in the program's folder.
        If System.IO.File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            ' Process.Start receives the manual's path as is. A failure to start raises an
            ' exception, which is not caught here.
            System.Diagnostics.Process.Start(ManualPath)
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Close()
    End Sub

    Private Sub ButtonVer_Click(sender As Object, e As EventArgs) Handles ButtonVer.Click
        ' Shows the version form modally; this handler waits until it is closed.
        versionD.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Shows a caution notice. It covers the scaled vertical axis, rounding of results, area
        ' computed by Newton–Cotes integration that can differ from the true value, and screen
        ' flicker.
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs when TrackBarJogen changes. Refresh reruns Paint, which redraws
    ''' everything from the current control values.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Refresh()

        ' Marker panels sit at 450 + value*2, the same pixel x that the curves use for grid index
        ' value, so each panel lines up with its bound on the graph.
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
    End Sub

    Private Sub TrackBarKagen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Refresh()

        ' Both panels are repositioned because the Scroll handlers may have moved the other bar to
        ' keep the order.
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
    End Sub

    Private Sub TrackBarJogen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        ' Keeps lower ≤ upper: dragging the upper bound to or below the lower pulls the lower bar
        ' along. Setting Value raises its ValueChanged, which repaints and moves its panel.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        ' Mirror rule: dragging the lower bound to or past the upper pushes the upper bar along.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub

    Private Sub maejiyuudoUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Repaint so the new value is read in Paint.
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Switching modes raises CheckedChanged on both radio buttons, and a click adds another
        ' Refresh. Each repaint recomputes from scratch, so the extra repaints only cost time.
        Me.Refresh()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Me.Refresh()
    End Sub
End Class
