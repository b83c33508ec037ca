' Shows the prior and posterior distributions of the difference of two means, for two normal
' populations that share one known variance, and estimates the probability that the difference
' lies in a chosen range. Each slider, number box and radio-button handler here calls Me.Refresh.
' The Paint handler then reads every input control, recomputes the posterior variance and mean,
' redraws both curves and refreshes the result labels, so no computed value survives from one
' paint to the next. One radio button drops the prior, so the posterior comes from the sample
' means alone, and the other uses a normal prior on each mean. The remaining buttons reset the
' inputs, switch the texts between Japanese and English, show notes or the manual, and print a
' screen capture of the form at 75 percent size.
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class Form5
    'ダミー
    Public F5_form As Form5()
    'ダミー


    Private sampleSu, sampleSu2 As Int64
    ''' <summary>
    ''' These statistics fields are overwritten from the controls at the start of every paint, so
    ''' they only carry values between the steps of one paint; none of them is read anywhere else.
    ''' </summary>
    Private bunsan As Double
    Private heikin As Double
    Private heikin2 As Double
    Private prebunsan As Double
    Private preheikin As Double
    Private preheikin2 As Double
    Private postbunsan As Double
    Private postheikin As Double
    Dim myu As Double
    Private ai As String
    Private aj As String

    Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With KeyPreview on, the form's KeyPress handler also receives keys typed while a child
        ' control has focus.
        KeyPreview = True
    End Sub
    Private Sub Form5_KeyPress( _
    ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles MyBase.KeyPress
        aj = aj & e.KeyChar

        If aj.Length >= 5 Then

            aj = aj

        End If
        If aj.Length = 5 And String.Compare(aj, "xyzzy") = 0 Then
        End If
    End Sub

    ''' <summary>
    ''' The whole calculation runs here on every repaint. It runs in this order: shift the mean
    ''' sliders' ranges and clamp their values, read the inputs, compute the posterior, plot the
    ''' posterior and prior densities over 251 sample points, then fill in the credible-interval and
    ''' range-probability labels. The curves are drawn on Graphics objects from CreateGraphics
    ''' rather than on e.Graphics.
    ''' </summary>
    Private Sub 平均推測_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        ' The plotted x span is always 200 units wide and centred on HScrollBar1.Value, so these
        ' labels show its centre and both ends; at 0 they read -100, 0 and 100.
        Labelmid.Text = HScrollBar1.Value
        Labelleft.Text = HScrollBar1.Value - 100
        Labelright.Text = HScrollBar1.Value + 100

        ' HScrollBar2 shifts the range of all four mean sliders together, by 10 ticks per step.
        ' Because the mean values are tick counts divided by 10, value v gives means from -100+v
        ' to 100+v; for example, v = 5 gives -95 to 105.
        kansokuheikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar2.Value * 10

        kansokuheikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar2.Maximum = 1000 + HScrollBar2.Value * 10

        maeHeikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar2.Value * 10

        maeHeikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar2.Maximum = 1000 + HScrollBar2.Value * 10

        ' After the range moves, these checks pull each slider value back inside its new
        ' Minimum..Maximum before the value is read below.
        If kansokuheikinBar.Value <= kansokuheikinBar.Minimum Then
            kansokuheikinBar.Value = kansokuheikinBar.Minimum
        End If
        If kansokuheikinBar.Value >= kansokuheikinBar.Maximum Then
            kansokuheikinBar.Value = kansokuheikinBar.Maximum
        End If
        If kansokuheikinBar2.Value <= kansokuheikinBar2.Minimum Then
            kansokuheikinBar2.Value = kansokuheikinBar2.Minimum
        End If
        If kansokuheikinBar2.Value >= kansokuheikinBar2.Maximum Then
            kansokuheikinBar2.Value = kansokuheikinBar2.Maximum
        End If
        If maeHeikinBar.Value <= maeHeikinBar.Minimum Then
            maeHeikinBar.Value = maeHeikinBar.Minimum
        End If
        If maeHeikinBar.Value >= maeHeikinBar.Maximum Then
            maeHeikinBar.Value = maeHeikinBar.Maximum
        End If
        If maeHeikinBar2.Value <= maeHeikinBar2.Minimum Then
            maeHeikinBar2.Value = maeHeikinBar2.Minimum
        End If
        If maeHeikinBar2.Value >= maeHeikinBar2.Maximum Then
            maeHeikinBar2.Value = maeHeikinBar2.Maximum
        End If
        Dim g As Graphics
        g = CreateGraphics()
        Dim Pen As New Pen(Color.Red, 2)

        Dim g2 As Graphics
        g2 = CreateGraphics()
        Dim Pen2 As New Pen(Color.Blue, 2)
        ' Convert.ToInt64 rounds the Decimal from each box to a whole sample size: n1 from
        ' NumericUpDown2, n2 from NumericUpDown22.
        sampleSu = Convert.ToInt64(NumericUpDown2.Value)
        sampleSu2 = Convert.ToInt64(NumericUpDown22.Value)
        bunsan = kichibunsanBar.Value
        ' The mean sliders count tenths, so the value is divided by 10; in VB the / operator
        ' always gives a Double, so dividing by 10 and by 10.0 give the same result.
        heikin = kansokuheikinBar.Value / 10.0
        prebunsan = maebunsanBar.Value
        preheikin = maeHeikinBar.Value / 10
        heikin2 = kansokuheikinBar2.Value / 10.0
        preheikin2 = maeHeikinBar2.Value / 10
        Label17.Text = maebunsanBar.Value
        Label16.Text = maeHeikinBar.Value / 10
        Label162.Text = maeHeikinBar2.Value / 10
        Label19.Text = kansokuheikinBar.Value / 10
        Label192.Text = kansokuheikinBar2.Value / 10

        ' The conjugate-prior posterior variance of μ1-μ2 is the sum of the two posterior
        ' variances. Each one is σ²·σo²/(n·σo²+σ²), where σ² comes from kichibunsanBar and σo²
        ' from maebunsanBar. With the reset defaults σ²=100, σo²=10 and n1=n2=1, each term is
        ' 1000/110 ≈ 9.09, so the sum is ≈ 18.18.
        postbunsan = bunsan * prebunsan * (1 / (sampleSu * prebunsan + bunsan) + 1 / (sampleSu2 * prebunsan + bunsan))
        ' The posterior mean of each population is its precision-weighted average (n·x/σ² +
        ' μo/σo²)/(n/σ² + 1/σo²), and this line subtracts the second from the first. For example,
        ' with x1=5, x2=0, both prior means 0 and the defaults above: 0.05/0.11 ≈ 0.4545 minus 0.
        postheikin = (sampleSu * heikin / bunsan + preheikin / prebunsan) / (sampleSu / bunsan + 1 / prebunsan) - (sampleSu2 * heikin2 / bunsan + preheikin2 / prebunsan) / (sampleSu2 / bunsan + 1 / prebunsan)


        ' The no-prior option replaces both results with the plain sampling distribution of x1-x2:
        ' variance σ²/n1+σ²/n2 and mean x1-x2. With the defaults and x1=5, x2=0 this gives
        ' variance 200 and mean 5. The prior labels are masked with "***" and the prior pen's
        ' width is set to 0.
        If RadioButton1.Checked = True Then
            postbunsan = bunsan / sampleSu + bunsan / sampleSu2
            postheikin = heikin - heikin2
            LabelPrebunsan.Text = "***"
            LabelPreheikin.Text = "***"
            Label16.Text = "***"
            Label162.Text = "***"
            Label17.Text = "***"
            Pen2.Width = 0
        End If
        If RadioButton2.Checked = True Then
            ' The two priors each have variance σo², so their difference has variance 2·σo² and
            ' mean μo1-μo2; the same 2·prebunsan appears in the prior density below.
            LabelPrebunsan.Text = Math.Round(prebunsan * 2.0, 4)
            LabelPreheikin.Text = Math.Round(preheikin - preheikin2, 4)
        End If
        LabelJigobunsan.Text = Math.Round(postbunsan, 4)
        LabelJigoheikin.Text = Math.Round(postheikin, 4)
        Dim i As Integer
        Dim datax(250) As Integer
        Dim datay(250) As Double
        Dim yy(250) As Integer
        Dim datax2(250) As Integer
        Dim datay2(250) As Double
        Dim yy2(250) As Integer
        Dim max As Double = 1
        Dim max2 As Double = 1
        ' Sample point i sits at pixel x = 2i+450, which spans 450 to 950. It stands for the value
        ' 0.8·i + HScrollBar1.Value - 100, so the 251 points cover the 200-unit span shown by
        ' Labelmid, Labelleft and Labelright.
        For i = 0 To 250
            datax(i) = 2 * i + 450
            ' This is the normal density with mean postheikin and variance postbunsan, evaluated
            ' at the point's value. The line after it stores the density's peak,
            ' 1/sqrt(2π·postbunsan); for a variance of 200 the peak is ≈ 0.0282.
            datay(i) = (1 / (2 * Math.PI * postbunsan)) ^ 0.5 * (Math.Exp(-1 * (postheikin - (0.8 * i + HScrollBar1.Value - 100)) * _
                (postheikin - (0.8 * i + HScrollBar1.Value - 100)) / (2 * postbunsan)))
            max = (1 / (2 * Math.PI * postbunsan)) ^ 0.5


            datax2(i) = 2 * i + 450
            ' This is the prior density of μ1-μ2: a normal with mean preheikin-preheikin2 and
            ' variance 2·prebunsan. max2 holds its peak.
            datay2(i) = (1 / (2 * Math.PI * prebunsan * 2)) ^ 0.5 * (Math.Exp(-1 * (preheikin - preheikin2 - (0.8 * i + HScrollBar1.Value - 100)) * _
                (preheikin - preheikin2 - (0.8 * i + HScrollBar1.Value - 100)) / (2 * prebunsan * 2)))
            max2 = (1 / (2 * Math.PI * prebunsan * 2)) ^ 0.5


            ' Without a prior, the prior curve is zeroed, and max2 is set to max so that the
            ' posterior alone sets the vertical scale.
            If RadioButton1.Checked = True Then
                max2 = max
                datay2(i) = 0
            End If
        Next i

        For i = 0 To 250

            ' Both curves are scaled by the larger of the two peaks, so the taller curve reaches
            ' exactly 250 px. The value is shifted by 50 and then flipped, because screen y grows
            ' downward. This gives y = 300 - 250·d/peak: the peak lands at y=50, zero density at
            ' y=300, and half the peak at y=175.
            If max > max2 Then
                yy(i) = CInt(datay(i) / max * 250) + 50
                yy(i) = 350 - yy(i)

                yy2(i) = CInt(datay2(i) / max * 250) + 50
                yy2(i) = 350 - yy2(i)
            Else

                yy(i) = CInt(datay(i) / max2 * 250) + 50
                yy(i) = 350 - yy(i)

                yy2(i) = CInt(datay2(i) / max2 * 250) + 50
                yy2(i) = 350 - yy2(i)
            End If
            ' A zero-length line draws a single dot at each sample point.
            g.DrawLine(Pen, datax(i), yy(i), datax(i), yy(i))
            g2.DrawLine(Pen2, datax2(i), yy2(i), datax2(i), yy2(i))

        Next i
        ' The loop stops at 249 because each segment joins point i to point i+1; the last index is
        ' 250.
        For i = 0 To 249
            g.DrawLine(Pen, datax(i), yy(i), datax(i + 1), yy(i + 1))
            g2.DrawLine(Pen2, datax2(i), yy2(i), datax2(i + 1), yy2(i + 1))
        Next i
        ' The pens and both Graphics objects are created on every paint, so they are disposed here
        ' before the handler returns.
        Pen.Dispose()
        Pen2.Dispose()
        g.Dispose()
        g2.Dispose()

        LabelKakushin.Text = LabelJigoheikin.Text
        ' The 95% credible interval is posterior mean ± 1.96·sqrt(postbunsan). For a variance of
        ' 200 that is ± 27.7186.
        LabelKakushin2.Text = Math.Round(postbunsan ^ 0.5 * 1.96, 4)

        ' Range trackbar values use the same index-to-value mapping as the curve samples, 0.8·v -
        ' 100 + HScrollBar1.Value. With HScrollBar1 at 0, values 250 and 0 give 100 and -100; the
        ' same pair is copied to the two other label sets below.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 1)
        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 1)

        Label200.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 1)
        Label201.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 1)

        Label202.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 1)
        Label203.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 1)


        Dim x As Integer
        Dim postprob As Double = 0.0
        Dim preprob As Double = 0.0

        ' The probability is a rectangle sum: each integer index from the lower to the upper limit
        ' adds 0.8, the spacing of adjacent sample points, times the density there. Both ends are
        ' included, so equal limits still add one rectangle of 0.8·density rather than 0. The full
        ' range 0..250 sums 251 rectangles.
        For x = TrackBarKagen.Value To TrackBarJogen.Value
            postprob = postprob + 0.8 * ((1 / (2 * Math.PI * postbunsan)) ^ 0.5 * (Math.Exp(-1 * (postheikin - (0.8 * x + HScrollBar1.Value - 100)) * _
    (postheikin - (0.8 * x + HScrollBar1.Value - 100)) / (2 * postbunsan))))

            preprob = preprob + 0.8 * ((1 / (2 * Math.PI * prebunsan * 2)) ^ 0.5 * (Math.Exp(-1 * (preheikin - preheikin2 - (0.8 * x + HScrollBar1.Value - 100)) * _
    (preheikin - preheikin2 - (0.8 * x + HScrollBar1.Value - 100)) / (2 * prebunsan * 2))))

        Next x

        Labelpost.Text = Math.Round(postprob, 4)
        probValue.Text = Math.Round(preprob, 4)
        ' Without a prior, only the prior probability is masked. The posterior probability is
        ' still shown, because postprob was computed from the no-prior variance and mean.
        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If
    End Sub
    ''' <summary>
    ''' Like the other input handlers, this updates the matching label and then calls Refresh, which
    ''' repaints at once and so reruns the whole calculation in the Paint handler.
    ''' </summary>
    Private Sub kichibunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kichibunsanBar.ValueChanged
        Label18.Text = kichibunsanBar.Value
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Both observed-mean labels are rewritten, as in the handler for the second slider, so either
    ''' slider leaves the pair in step.
    ''' </summary>
    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar.ValueChanged
        Label19.Text = kansokuheikinBar.Value / 10.0

        Label192.Text = kansokuheikinBar2.Value / 10.0
        Me.Refresh()
    End Sub
    Private Sub kansokuheikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar2.ValueChanged
        Label19.Text = kansokuheikinBar.Value / 10.0
        Label192.Text = kansokuheikinBar2.Value / 10.0
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Both prior-mean labels are rewritten here, as in the handler for maeHeikinBar2.
    ''' </summary>
    Private Sub maeHeikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar.ValueChanged
        Label16.Text = maeHeikinBar.Value / 10
        Label162.Text = maeHeikinBar2.Value / 10
        Me.Refresh()
    End Sub
    Private Sub maebunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maebunsanBar.ValueChanged
        Label17.Text = maebunsanBar.Value
        Me.Refresh()
    End Sub
    Private Sub Form5_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    ''' <summary>
    ''' Closing this form returns control to whatever form opened it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Menuへ帰る
        Me.Close()
    End Sub
    ''' <summary>
    ''' versionD is shown modally, so this form waits until it is closed.
    ''' </summary>
    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub
    ''' <summary>
    ''' File.Exists and Process.Start both look for the PDF in the executable's folder, whatever
    ''' the current working directory.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'manualの表示
        If File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            System.Diagnostics.Process.Start(ManualPath)
        End If

    End Sub

    ''' <summary>
    ''' Shows a fixed notice in Japanese: the curves' height is scaled to fit, results are rounded,
    ''' the probability comes from numeric integration and can be far off for some curve shapes, and
    ''' the screen may flicker.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr _
            & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr _
            & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、" & _
            "グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr & _
            "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや" & _
            "長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown22_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown22.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Refresh runs first; then the two range markers move to 450 + 2·value, the same pixel formula
    ''' the curves use, so each marker sits over its sample point. For example, value 125 maps to
    ''' pixel 700, the centre of the graph.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
    End Sub

    Private Sub TrackBarKagen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
    End Sub

    ''' <summary>
    ''' Scroll fires only on user dragging. Pushing the other trackbar along keeps lower ≤ upper,
    ''' and that assignment raises its ValueChanged handler, which repaints and moves both markers.
    ''' </summary>
    Private Sub TrackBarJogen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll

        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub

    ''' <summary>
    ''' Refreshes all three prior labels before the repaint recomputes everything.
    ''' </summary>
    Private Sub maeHeikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar2.ValueChanged
        Label17.Text = maebunsanBar.Value
        Label16.Text = maeHeikinBar.Value / 10
        Label162.Text = maeHeikinBar2.Value / 10
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Changing the selection raises CheckedChanged on both the button being cleared and the one
    ''' being checked, so each handler repaints.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click

    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged

        Me.Refresh()
    End Sub

    Private Sub HScrollBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Restores the starting inputs. Each assignment that changes a value raises that control's
    ''' ValueChanged handler and so a full repaint, which means label texts set here can be replaced
    ''' the next time the form paints.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ''初期表示
        HScrollBar1.Value = 0
        HScrollBar2.Value = 0
        RadioButton1.Checked = True
        Label16.Text = "***"
        Label162.Text = "***"

        NumericUpDown2.Value = 1
        NumericUpDown22.Value = 1
        Label17.Text = "***"
        Label19.Text = 0

        ' Minimum and Maximum are set before Value, so 0 is always inside the range when it is
        ' assigned. HScrollBar2 was zeroed above, so the Paint handler computes the same range.
        maeHeikinBar.Minimum = -1000
        maeHeikinBar.Maximum = 1000
        maeHeikinBar.Value = 0

        maeHeikinBar2.Minimum = -1000
        maeHeikinBar2.Maximum = 1000
        maeHeikinBar2.Value = 0

        ' The defaults σo²=10 and σ²=100 (set below), with sample sizes 1, give a posterior
        ' variance of 1000/110 + 1000/110 ≈ 18.18.
        maebunsanBar.Value = 10

        kansokuheikinBar.Minimum = -1000
        kansokuheikinBar.Maximum = 1000
        kansokuheikinBar.Value = 0.0

        kansokuheikinBar2.Minimum = -1000
        kansokuheikinBar2.Maximum = 1000
        kansokuheikinBar2.Value = 0.0

        kichibunsanBar.Value = 100

        LabelJogen.Text = 100
        LabelKagen.Text = -100
        ' Limits 250 and 0 cover every sample point, so the range runs from -100 to 100, matching
        ' the label texts set here.
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0

        Label200.Text = 100
        Label201.Text = -100
        Label202.Text = 100
        Label203.Text = -100
        probValue.Text = "***"
        Labelpost.Text = 1

    End Sub

    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll

    End Sub

    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub
    ''' <summary>
    ''' Declares the GDI BitBlt function, which CaptureControl uses to copy pixels from one device
    ''' context to another.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" Alias "BitBlt" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' The raster-operation code for copying source pixels unchanged to the destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' Set by PrintForm, read by the PrintPage handler while printing, and disposed by PrintForm
    ''' once printing ends.
    ''' </summary>
    Private memoryImage As Bitmap


    ''' <summary>
    ''' The form is captured before the print dialog opens. pd.Print raises PrintPage, which draws
    ''' memoryImage; that handler never sets HasMorePages, so the job is one page. Finally disposes
    ''' the image even if the dialog is cancelled or printing throws.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)

        memoryImage = CaptureControl(frm)

        Dim pd As New System.Drawing.Printing.PrintDocument()

        'PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, _
            AddressOf PrintDocument1_PrintPage

        Dim dlg As New PrintDialog()
        dlg.Document = pd
        Try
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                'OKボタンがクリックされた時は、印刷を実行する
                pd.Print()
            End If
        Finally
            memoryImage.Dispose()
            pd.Dispose()
            dlg.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the control's client area, without its border or title bar, into a new bitmap of the
    ''' same size. The caller owns the returned bitmap and must dispose it.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        Dim g As Graphics = ctrl.CreateGraphics()
        ' Passing g makes the bitmap take the screen Graphics' resolution.
        Dim img As New Bitmap(ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, g)
        Dim memg As Graphics = Graphics.FromImage(img)

        'コントロールのデバイスコンテキストのハンドルを取得
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = memg.GetHdc()

        ' Copies the whole client area from the screen device context into the bitmap's.
        BitBlt(dc2, 0, 0, img.Width, img.Height, dc1, 0, 0, SRCCOPY)

        ' Each device-context handle is released before its Graphics object is used again or
        ' disposed.
        g.ReleaseHdc(dc1)
        memg.ReleaseHdc(dc2)

        memg.Dispose()
        g.Dispose()

        Return img
    End Function


    ''' <summary>
    ''' Draws the captured image once, offset 35 units from the page corner. It needs memoryImage to
    ''' have been set by PrintForm first.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, _
ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'イメージを印刷する
        '通常は100DPIであるので印刷座標は1インチは約100である
        Dim printW As Integer = memoryImage.Width
        Dim printH As Integer = memoryImage.Height
        '75DPI(原寸の0.75倍)で印刷するには次のようにする
        printW = CType(printW * 0.75, Integer)
        ' Both sides are scaled by 0.75 and truncated to Integer; for example, a 1000×700 capture
        ' prints as 750×525.
        printH = CType(printH * 0.75, Integer)
        '画像を印刷する
        e.Graphics.DrawImage(memoryImage, 35, 35, printW, printH)
    End Sub

    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing ends the handler with an error message.
        On Error GoTo L0
        ' Passing Me prints this form's own client area.
        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)
    End Sub
    ''' <summary>
    ''' The language cycle works as follows. At 0, the Japanese texts are set and count moves to 1.
    ''' At 1, the starting value, the English texts are set and count moves back to 0. Any other
    ''' value only resets count to 0.
    ''' </summary>
    Dim count As Integer = 1
    ''' <summary>
    ''' Each branch replaces fonts as well as texts and positions. A control added to one language
    ''' branch therefore has to be handled in the other as well, or it keeps the last language's
    ''' settings.
    ''' </summary>
    Private Sub switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switch.Click


        If count = 0 Then
            count += 1
            '日本語 
            switch.Text = "日/英"
            Button1.Text = "note"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Menuにもどる"
            Button4.Text = "説明書を見る"
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Text = "2つの正規母集団①②についての事前情報が得られていない場合"
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Text = "2つの正規母集団についての事前情報が自然共役事前分布(平均μ  ,分散σ 、平均μ  ,分散σ　 ）の２つの正規分布①´②´の差)として" & _
            "得られている場合"
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "①の観測値標本数　ｎ"
            Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "①の観測値の平均ｘ"
            Label11a.Text = " "
            Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label12.Text = "①②既知の分散σ"
            Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label13.Text = "事前①´②´の分散σ"
            Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label14.Text = "事前正規分布　μ"
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "以下の2つのうちいずれかを選択してください"


            Label26.Text = "（ N(μ，σ　  ) は正規分布 ）"

            Label25.Text = "）"
            Label24.Text = "）"
            Label23.Text = "，"
            Label22.Text = "，"
            Label21.Text = "（"
            Label20.Text = "（"
            Label5.Text = "N"
            Label7.Text = "N"
            Label6.Text = "："
            Label27.Text = "："

            Label3.Text = "（青線）"
            Label2.Text = "2つの正規母集団の平均の差の事後分布"
            Label1.Text = "2つの正規母集団の平均の差の事前分布"
            Label4.Text = "（赤線）"

            Label39.Text = "範囲下限"
            Label40.Text = "範囲上限"

            Label43.Text = "事後分布の95％確信区間"
            Label44.Text = "("
            Label47.Text = "±"
            Label49.Text = ")"
            Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label48.Text = "事前分布において2つの正規母集団の平均の差が"
            Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label41.Text = "事後分布において2つの正規母集団の平均の差が"
            Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = "の範囲で存在する確率≒"
            Label50.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "と"
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = "の範囲で存在する確率≒"
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "と"

            Label61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label61.Text = "事前正規分布　μ"
            Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label63.Text = "②の観測値の平均x"
            Label63a.Text = " "
            Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label64.Text = "②の観測値標本数　ｎ"


            Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label60.Text = "①´の平均"

            ' Labels 60 and 62 appear only with the Japanese texts. The English branch hides them
            ' and leaves their text unchanged.
            Label60.Visible = True

            Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Text = "②´の平均"

            Label62.Visible = True
            Button5.Text = "初期表示"
            Label66.Text = "グラフ横軸をずらす"
            Label34.Text = "平均の選択範囲をずらす"
            ButtonPO.Text = "画面を印刷する"

            ' Labels 36 and 37 sit at different positions for each language.
            Label36.Location = New System.Drawing.Point(125, 457)
            Label36.Text = "―"
            Label37.Location = New System.Drawing.Point(125, 520)
            Label37.Text = "―"

            Me.Text = "2つの正規母集団の分散が既知で等しい時、平均の差を推測"

            ' This group of labels is shown only with the Japanese texts; the English branch hides
            ' the same sixteen labels.
            Label28.Visible = True
            Label29.Visible = True
            Label30.Visible = True
            Label31.Visible = True
            Label32.Visible = True
            Label33.Visible = True
            Label38.Visible = True
            Label46.Visible = True
            Label51.Visible = True
            Label52.Visible = True
            Label54.Visible = True
            Label56.Visible = True
            Label57.Visible = True
            Label58.Visible = True
            Label59.Visible = True
            Label35.Visible = True
        Else
            'English

            If count = 1 Then
                switch.Text = "JPN/EN"
                Button1.Text = "Note"
                ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                ButtonVer.Text = "Version information"
                Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Button3.Text = "Back to Menu"
                Button4.Text = "Instructions"
                Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label8.Text = "No prior information on the 2 normal populations ①②"
                Label9.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label9.Text = "Prior information on the 2 normal populations ①～N(μ1,σ^2), ②´～N(μ2,σ^2) is obtained as a natural conjugate prior distribu" & _
         "tion : ①´-②´, ①´～N(μo1 ,σo^2), ②´～N(μo2,σo^2)."
                Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label10.Text = "Observed sample size of ①：ｎ1"
                Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label11.Text = "Mean of observed values of"
                Label11a.Text = "①：x1"
                Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label12.Text = "　　　　σ^2 (known)"
                Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label13.Text = "　　　　σo^2 (prior)"
                Label14.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label14.Text = "　　　　μo1　(prior)"
                Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label15.Text = "Select one of the following"
                Label26.Text = "N(μ, σ^2) is normal distribution. μ：mean, σ^2：variance）"

                Label25.Text = "）"
                Label24.Text = "）"
                Label23.Text = "，"
                Label22.Text = "，"
                Label21.Text = "（"
                Label20.Text = "（"
                Label5.Text = "N"
                Label7.Text = "N"
                Label6.Text = "："
                Label27.Text = "："

                Label3.Text = "（Blue）"
                Label2.Text = "Posterior distribution of μ1-μ2"
                Label1.Text = "Prior distribution of μ1-μ2"
                Label4.Text = "（Red）"

                Label39.Text = "Lower limit"
                Label40.Text = "Upper limit"

                Label43.Text = "95％CI of posterior distribution："
                Label44.Text = "("
                Label47.Text = "±"
                Label49.Text = ")"
                Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label48.Text = "In the prior distribution, in the range of"
                Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label41.Text = "In the posterior distribution, in the range of"
                Label45.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label45.Text = ", the probability of μ1-μ2≒"
                Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label50.Text = "to"
                Label53.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label53.Text = ", the probability of μ1-μ2≒"
                Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label55.Text = "to"

                Label61.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label61.Text = "　　　　μo2　(prior)　"
                Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label63.Text = "Mean of observed values of"
                Label63a.Text = "②：x2"
                Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label64.Text = "Observed sample size of ②：ｎ2"


                Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label60.Visible = False

                Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label62.Visible = False
                Button5.Text = "Refresh"
                Label66.Text = "Move axis ←→"
                Label34.Text = "Move the average range ←→"
                ButtonPO.Text = "Print"


                Label36.Location = New System.Drawing.Point(134, 477)
                Label36.Text = "―"
                Label37.Location = New System.Drawing.Point(134, 546)
                Label37.Text = "―"

                Label28.Visible = False
                Label29.Visible = False
                Label30.Visible = False
                Label31.Visible = False
                Label32.Visible = False
                Label33.Visible = False
                Label38.Visible = False
                Label46.Visible = False
                Label51.Visible = False
                Label52.Visible = False
                Label54.Visible = False
                Label56.Visible = False
                Label57.Visible = False
                Label58.Visible = False
                Label59.Visible = False
                Label35.Visible = False

                Me.Text = "Inference of μ1-μ2 (where σ1^2 = σ2^2 = σ^2 and σ^2 is known)  N1(μ1, σ^2) and N2(μ2, σ^2) : Normal distribution, μ1, μ2: mean, σ^" & _
                    "2: variance)"
                count = 0
            Else
                count = 0
            End If

        End If

    End Sub


End Class
