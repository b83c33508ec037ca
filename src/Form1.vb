' Shows a Bayesian estimate of a normal population's mean when the variance is known. Sliders and
' an up-down box supply the sample size, observed mean, known variance, prior mean and prior
' variance. The Paint handler reads them into shared fields, computes the posterior mean and
' variance, draws both density curves straight onto the form, and sums densities between two range
' sliders to approximate probabilities. Most value-changed handlers only call Refresh, so each
' input change flows through Paint; the range-slider handlers call Refresh first and then reuse
' the posterior fields Paint has just set. Other handlers reset defaults, switch between Japanese
' and English captions, and capture the client area for printing.
Imports System.IO
Imports System.Drawing.Printing

Public Class Form1

    Public F1_form() As Form1

    '--------------------------------------------------
    '　推測に使う変数
    '　Nは標本数, iは繰り返し、muは真の平均, Bunsanは既知の分散
    '　heikinは観測値の平均
    '　sigma偶はそのまま, heikinのみ小文字で
    '　postは事後, preは事前, sigmanono自乗
    Dim sampleSu As Long, bunsan, heikin, prebunsan, preheikin, postbunsan, postheikin As Double
    Dim myu As Double
    '--------------------------------------------------

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します

    End Sub

    ''' <summary>
    ''' Holds the client-area capture from PrintForm until the PrintPage handler draws it; PrintForm
    ''' disposes it once printing ends or the dialog is cancelled.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Raster-operation code passed to BitBlt for a plain copy of source pixels to the destination.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020
    Dim p, q As String

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the form's KeyPress handler receive keys typed while a child control has focus.
        Me.KeyPreview = True
    End Sub

    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' q keeps every typed character for the life of the form, growing by one per key press.
        q = q & e.KeyChar
        If q.Length >= 5 Then
            q = q
        End If
        If q.Length = 5 And q = "syvovio" Then
        End If
    End Sub
    Dim zure As Double


    Dim count As Integer = 1

    Private Sub 平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The horizontal axis spans HScrollBar1.Value ± 100, so these three labels show its left
        ' end, centre and right end.
        Labelmid.Text = HScrollBar1.Value
        Labelleft.Text = HScrollBar1.Value - 100
        Labelright.Text = HScrollBar1.Value + 100

        zure = kansokuheikinBar.Value / 10 - kansokuheikinBar.Minimum

        ' Both mean sliders store tenths, so a range of ±1000 offset by ten times the scroll value
        ' covers the visible axis; with the scroll at 30 the slider runs from -700 to 1300, that
        ' is -70 to 130.
        kansokuheikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar1.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar1.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar1.Value * 10

        ' Shifting the range can leave a value outside it; these four checks pin each mean slider
        ' to its new end before the value is read below.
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

        Dim myGraph As Graphics
        ' Drawing goes through new Graphics objects from CreateGraphics rather than e.Graphics, so
        ' each one is disposed at the end of this handler together with its pen.
        myGraph = CreateGraphics()
        Dim myPen As New Pen(Color.Red, 2)

        Dim myGraph2 As Graphics
        myGraph2 = CreateGraphics()
        Dim myPen2 As New Pen(Color.Blue, 2)

        '--------------------------------------------------
        '　観測値等
        sampleSu = Convert.ToInt64(NumericUpDown2.Value)
        bunsan = kichibunsanBar.Value           'Bunsanは既知の分散
        ' Mean sliders hold tenths, so a slider value of 123 is read as 12.3.
        heikin = kansokuheikinBar.Value / 10        '観測値の平均（標本平均）

        prebunsan = maebunsanBar.Value          'preは事前
        preheikin = maeHeikinBar.Value / 10

        'postは事後, preは事前, sigmanono自乗
        postbunsan = 1.0 / (sampleSu / bunsan + 1.0 / prebunsan)
        ' Precision-weighted update: posterior precision is n/σ² + 1/σ0², and the posterior mean
        ' weights the observed and prior means by n/σ² and 1/σ0². With n=1, σ²=100, σ0²=10, prior
        ' mean 0 and observed mean 10, the variance is 1/0.11 ≈ 9.0909 and the mean 0.1/0.11 ≈
        ' 0.9091. With n=0 the result equals the prior.
        postheikin = (sampleSu * heikin / bunsan + preheikin / prebunsan) / (sampleSu / bunsan + 1.0 / prebunsan)

        ' With no prior information the posterior is taken as N(x̄, σ²/n), replacing the values
        ' just computed; σ²=100 and n=4 give variance 25. The prior-related labels are blanked
        ' with asterisks.
        If RadioButton1.Checked = True Then
            postbunsan = bunsan / sampleSu
            postheikin = heikin

            LabelPrebunsan.Text = "***"
            LabelPreheikin.Text = "***"

            Label16.Text = "***"
            Label17.Text = "***"
            Label19.Text = kansokuheikinBar.Value / 10
            myPen2.Width = 0
        End If

        ' With a conjugate prior, the prior labels show the slider values, the mean slider again
        ' divided by 10.
        If RadioButton2.Checked = True Then
            LabelPrebunsan.Text = prebunsan
            LabelPreheikin.Text = preheikin
            Label16.Text = maeHeikinBar.Value / 10
            Label17.Text = maebunsanBar.Value
            Label19.Text = kansokuheikinBar.Value / 10
        End If

        LabelJigobunsan.Text = Math.Round(postbunsan, 4)
        LabelJigoheikin.Text = Math.Round(postheikin, 4)

        Dim j As Integer
        ' Each array has 251 entries (0 to 250): x and match_x are pixel columns, y and match_y
        ' raw densities, s and match_y2 screen rows.
        Dim x(250) As Integer
        Dim y(250) As Double
        Dim s(250) As Integer
        Dim maxy As Double
        Dim maxy2 As Double

        Dim match_x(250) As Integer
        Dim match_y(250) As Double
        Dim match_y2(250) As Integer

        maxy = 1.0
        maxy2 = 1.0

        ' Samples 251 points: pixel x = 450 + 2j and axis value 0.8j + scroll − 100, so j=0 maps
        ' to scroll − 100 at x 450 and j=250 to scroll + 100 at x 950. y holds the posterior
        ' normal density and match_y the prior's.
        For j = 0 To 250
            x(j) = j * 2 + 450
            y(j) = ((1.0 / (2.0 * Math.PI * postbunsan)) ^ 0.5) * (Math.Exp((-1.0 * (postheikin - (0.8 * j + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * postbunsan)))
            ' maxy and maxy2 are each curve's peak density 1/√(2πσ²), reached at its mean; they
            ' come out the same on every pass and later scale the heights.
            maxy = ((1.0 / (2.0 * Math.PI * postbunsan)) ^ 0.5)

            match_x(j) = j * 2 + 450
            match_y(j) = ((1.0 / (2.0 * Math.PI * prebunsan)) ^ 0.5) * (Math.Exp((-1.0 * (preheikin - (0.8 * j + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * prebunsan)))
            maxy2 = ((1.0 / (2.0 * Math.PI * prebunsan)) ^ 0.5)

            ' Without a prior, the prior curve is zeroed and its peak set equal to the
            ' posterior's, so scaling uses the posterior peak and the prior curve lies flat on the
            ' baseline.
            If RadioButton1.Checked = True Then
                maxy2 = maxy
                match_y(j) = 0
            End If
        Next

        For j = 0 To 250
            ' Both curves are divided by the larger peak, so the taller curve reaches 250 pixels
            ' and the other keeps its relative height. A height h becomes screen y = 350 − (h +
            ' 50), so zero density sits at y 300 and a peak at y 50, since screen y grows
            ' downward.
            If maxy > maxy2 Then
                s(j) = CInt((y(j) / maxy) * 250) + 50
                s(j) = 350 - s(j)
                match_y2(j) = CInt((match_y(j) / maxy) * 250) + 50
                match_y2(j) = 350 - match_y2(j)
            Else
                s(j) = CInt((y(j) / maxy2) * 250) + 50
                s(j) = 350 - s(j)
                match_y2(j) = CInt((match_y(j) / maxy2) * 250) + 50
                match_y2(j) = 350 - match_y2(j)
            End If


            ' Zero-length lines plot each sample as a dot before the joining segments are drawn.
            myGraph2.DrawLine(myPen2, match_x(j), match_y2(j), match_x(j), match_y2(j))
            myGraph.DrawLine(myPen, x(j), s(j), x(j), s(j))
        Next

        ' Joins neighbouring samples with 250 segments per curve; the posterior uses the red pen
        ' and the prior the blue one.
        For j = 0 To 249
            myGraph2.DrawLine(myPen2, match_x(j), match_y2(j), match_x(j + 1), match_y2(j + 1))
            myGraph.DrawLine(myPen, x(j), s(j), x(j + 1), s(j + 1))
        Next
        ' A new set of pens and Graphics is made on every paint, so each set is disposed here.
        myPen.Dispose()
        myPen2.Dispose()
        myGraph.Dispose()
        myGraph2.Dispose()

        LabelKakushin.Text = LabelJigoheikin.Text
        ' The half-width of the 95% interval is 1.96 posterior standard deviations; for variance
        ' 9.0909 that is 1.96 × 3.0151 ≈ 5.9096.
        LabelKakushin2.Text = Math.Round((postbunsan ^ 0.5) * 1.96, 4)

        ' Range ends use the curve's mapping: slider value k gives 0.8k − 100 + scroll, so k=250
        ' with scroll 0 gives 100 and k=0 gives −100. Three pairs of labels show the same two
        ' numbers.
        LabelJogen.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        LabelKagen.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Label200.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        Label201.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Label202.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        Label203.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Dim k As Integer
        Dim total_post As Double
        Dim total_pre As Double

        total_post = 0
        total_pre = 0
        ' Approximates the probability between the range ends by adding density × 0.8 at each
        ' slider step from lower to upper, both ends included. If lower exceeded upper the loop
        ' would run zero times and both totals would stay 0; the Scroll handlers keep the two
        ' ordered when the user drags them.
        For k = TrackBarKagen.Value To TrackBarJogen.Value
            total_post = total_post + (0.8 * ((1.0 / (2.0 * Math.PI * postbunsan)) ^ 0.5) * (Math.Exp((-1.0 * (postheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * postbunsan))))
            total_pre = total_pre + (0.8 * ((1.0 / (2.0 * Math.PI * prebunsan)) ^ 0.5) * (Math.Exp((-1.0 * (preheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * prebunsan))))
        Next

        ' Labelpost shows the posterior probability and probValue the prior one, both rounded to 4
        ' places.
        Labelpost.Text = Math.Round(total_post, 4)
        probValue.Text = Math.Round(total_pre, 4)

        ' Without a prior there is no prior probability, so its figure is replaced with asterisks
        ' even though the sum was computed.
        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If

    End Sub
    ''' <summary>
    ''' Each input slider updates its readout and calls Refresh, which repaints at once and so
    ''' reruns the whole calculation in the Paint handler.
    ''' </summary>
    Private Sub kichibunsanBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kichibunsanBar.ValueChanged
        Label18.Text = kichibunsanBar.Value
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kansokuheikinBar.ValueChanged
        ' The slider holds tenths, so the label shows value / 10.
        Label19.Text = kansokuheikinBar.Value / 10
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles maeHeikinBar.ValueChanged
        Label16.Text = maeHeikinBar.Value / 10
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles maebunsanBar.ValueChanged
        Label17.Text = maebunsanBar.Value
        Me.Refresh()
    End Sub


    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Stops with a message when the manual file is absent, before Process.Start is reached.
        If File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Exit Sub
        End If
        ' File.Exists and Process.Start both use the full path of the manual in the program's
        ' folder. Process.Start opens the file with the program associated with .pdf.
        System.Diagnostics.Process.Start(ManualPath)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr & _
                "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & _
                "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と" & _
                "大きく異なる場合があります。" & vbCr & _
                "本ソフトの操作時に画面がちらつくことがあります。" & _
                "健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Before the window exists (InitializeComponent) CreateGraphics would create it too early.
        If Not IsHandleCreated Then Exit Sub
        ' Refresh repaints first, so Paint redraws the curves with the new sample size; the rest
        ' of this handler repeats the posterior calculation and range probabilities into the same
        ' shared fields and labels.
        Me.Refresh()

        Dim myGraph As Graphics
        myGraph = CreateGraphics()
        Dim myPen As New Pen(Color.Red, 1)

        Dim myGraph2 As Graphics
        myGraph2 = CreateGraphics()
        Dim myPen2 As New Pen(Color.Blue, 1)

        '--------------------------------------------------
        '　観測値等
        sampleSu = Convert.ToInt64(NumericUpDown2.Value)
        bunsan = kichibunsanBar.Value           'Bunsanは既知の分散
        heikin = kansokuheikinBar.Value / 10        '観測値の平均（標本平均）

        prebunsan = maebunsanBar.Value          'preは事前
        preheikin = maeHeikinBar.Value / 10

        'postは事後, preは事前, sigmanono自乗
        postbunsan = 1.0 / (sampleSu / bunsan + 1.0 / prebunsan)
        ' Same update as in the Paint handler, so for the same inputs both give the same posterior
        ' values.
        postheikin = (sampleSu * heikin / bunsan + preheikin / prebunsan) / (sampleSu / bunsan + 1.0 / prebunsan)

        ' Without a prior, N(x̄, σ²/n) again replaces the update.
        If RadioButton1.Checked = True Then
            postbunsan = bunsan / sampleSu
            postheikin = heikin


            LabelPrebunsan.Text = "***"
            LabelPreheikin.Text = "***"

        End If

        If RadioButton2.Checked = True Then
            LabelPrebunsan.Text = prebunsan
            LabelPreheikin.Text = preheikin
        End If

        LabelJigobunsan.Text = Math.Round(postbunsan, 4)
        LabelJigoheikin.Text = Math.Round(postheikin, 4)

        Dim j As Integer
        Dim x(250) As Integer
        Dim y(250) As Double
        Dim y2(250) As Integer
        Dim z(250) As Integer

        Dim match_y(250) As Double
        Dim match_z(250) As Integer

        For j = 0 To 250
            If RadioButton1.Checked = True Then
                match_y(j) = 0
            End If
            myGraph.DrawLine(myPen, x(j), y2(j), x(j), y2(j))
            myGraph2.DrawLine(myPen2, z(j), match_z(j), z(j), match_z(j))
        Next

        For j = 0 To 249
            myGraph.DrawLine(myPen, x(j), y2(j), x(j + 1), y2(j + 1))
            myGraph2.DrawLine(myPen2, z(j), match_z(j), z(j + 1), match_z(j + 1))
        Next
        myPen.Dispose()
        myPen2.Dispose()
        myGraph.Dispose()
        myGraph2.Dispose()


        Dim k As Integer
        Dim total_post As Double
        Dim total_pre As Double

        total_post = 0
        total_pre = 0
        ' Same sum of density × 0.8 per step as in Paint, taken over the current range sliders.
        For k = TrackBarKagen.Value To TrackBarJogen.Value
            total_post = total_post + (0.8 * ((1.0 / (2.0 * Math.PI * postbunsan)) ^ 0.5) * (Math.Exp((-1.0 * (postheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * postbunsan))))
            total_pre = total_pre + (0.8 * ((1.0 / (2.0 * Math.PI * prebunsan)) ^ 0.5) * (Math.Exp((-1.0 * (preheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * prebunsan))))
        Next

        Labelpost.Text = Math.Round(total_post, 4)
        probValue.Text = Math.Round(total_pre, 4)

        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If

    End Sub

    ''' <summary>
    ''' Refresh comes first: it reruns Paint, which updates postheikin, postbunsan and
    ''' LabelJigoheikin, so the interval and sums below use current values.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        ' Markers sit at the pixel x of the curve sample for that slider value, 450 + 2k; k=125
        ' puts a marker at x 700, the axis centre.
        PanelKagen.Location = New System.Drawing.Point(450 + (TrackBarKagen.Value * 2), 50)
        PanelJogen.Location = New System.Drawing.Point(450 + (TrackBarJogen.Value * 2), 50)

        Dim x(250) As Integer
        Dim y(250) As Double
        Dim y2(250) As Integer
        Dim z(250) As Integer

        Dim match_y(250) As Double
        Dim match_z(250) As Integer

        ' LabelJigoheikin was set by the Paint just run, so the interval centre copies its rounded
        ' text.
        LabelKakushin.Text = LabelJigoheikin.Text
        LabelKakushin2.Text = Math.Round((postbunsan ^ 0.5) * 1.96, 4)

        LabelJogen.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        LabelKagen.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Label200.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        Label201.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Label202.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        Label203.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Dim k As Integer
        Dim total_post As Double
        Dim total_pre As Double

        total_post = 0
        total_pre = 0
        ' Adds density × 0.8 for each step in the range, as in Paint.
        For k = TrackBarKagen.Value To TrackBarJogen.Value
            total_post = total_post + (0.8 * ((1.0 / (2.0 * Math.PI * postbunsan)) ^ 0.5) * (Math.Exp((-1.0 * (postheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * postbunsan))))
            total_pre = total_pre + (0.8 * ((1.0 / (2.0 * Math.PI * prebunsan)) ^ 0.5) * (Math.Exp((-1.0 * (preheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * prebunsan))))
        Next

        Labelpost.Text = Math.Round(total_post, 4)
        probValue.Text = Math.Round(total_pre, 4)

        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the upper-limit handler; only the order of the two marker moves differs.
    ''' </summary>
    Private Sub TrackBarKagen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New System.Drawing.Point(450 + (TrackBarJogen.Value * 2), 50)
        PanelKagen.Location = New System.Drawing.Point(450 + (TrackBarKagen.Value * 2), 50)

        Dim x(250) As Integer
        Dim y(250) As Double
        Dim y2(250) As Integer
        Dim z(250) As Integer

        Dim match_y(250) As Double
        Dim match_z(250) As Integer

        LabelKakushin.Text = LabelJigoheikin.Text
        LabelKakushin2.Text = Math.Round((postbunsan ^ 0.5) * 1.96, 4)


        LabelJogen.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        LabelKagen.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Label200.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        Label201.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Label202.Text = Math.Round((TrackBarJogen.Value * 0.8) - 100 + HScrollBar1.Value, 2)
        Label203.Text = Math.Round((TrackBarKagen.Value * 0.8) - 100 + HScrollBar1.Value, 2)

        Dim k As Integer
        Dim total_post As Double
        Dim total_pre As Double

        total_post = 0
        total_pre = 0
        For k = TrackBarKagen.Value To TrackBarJogen.Value
            total_post = total_post + (0.8 * ((1.0 / (2.0 * Math.PI * postbunsan)) ^ 0.5) * (Math.Exp((-1.0 * (postheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * postbunsan))))
            total_pre = total_pre + (0.8 * ((1.0 / (2.0 * Math.PI * prebunsan)) ^ 0.5) * (Math.Exp((-1.0 * (preheikin - (0.8 * k + HScrollBar1.Value - 100)) ^ 2.0) / (2.0 * prebunsan))))
        Next

        Labelpost.Text = Math.Round(total_post, 4)
        probValue.Text = Math.Round(total_pre, 4)

        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If

    End Sub

    Private Sub TrackBarJogen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        ' Dragging the upper limit to or below the lower one pulls the lower limit down with it,
        ' keeping lower ≤ upper; the assignment fires the other slider's ValueChanged.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        ' Dragging the lower limit to or above the upper one pushes the upper limit along, again
        ' keeping lower ≤ upper.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub

    ''' <summary>
    ''' Switching modes needs only a repaint, since Paint reads which radio button is checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Resets every input to its start state; each assignment that changes a value fires that
        ' control's ValueChanged handler, which repaints. The scroll goes to 0 before the mean
        ' slider ranges are set back to −1000 to 1000.
        RadioButton1.Checked = True
        HScrollBar1.Value = 0

        Label16.Text = "***"
        Label17.Text = "***"
        Label18.Text = 100
        Label19.Text = 0

        LabelKagen.Text = -100
        LabelJogen.Text = 100

        probValue.Text = "***"

        Labelpost.Text = 1

        Label200.Text = 100
        Label201.Text = -100
        Label202.Text = 100
        Label203.Text = -100

        maeHeikinBar.Minimum = -1000
        maeHeikinBar.Maximum = 1000
        ' Minimum + 1000 is 0 on this range, a mean of 0.0.
        maeHeikinBar.Value = maeHeikinBar.Minimum + 1000
        maebunsanBar.Value = 10
        kichibunsanBar.Value = 100

        kansokuheikinBar.Minimum = -1000
        kansokuheikinBar.Maximum = 1000
        kansokuheikinBar.Value = kansokuheikinBar.Minimum + 1000
        ' 0 and 250 are the slider ends, which map to −100 and 100 on the reset axis.
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0
        NumericUpDown2.Value = 1

    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        ' Moving the axis repaints; Paint shifts the mean slider ranges and the axis labels to
        ' match.
        Me.Refresh()
    End Sub

#Region "印刷"
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, _
ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean


    ' 描画先とするImageオブジェクトを作成する
    Public Sub PrintForm(ByVal frm As Form)

        ' The form is captured before the print dialog opens, so the printed image shows the
        ' window as it was when the button was pressed.
        memoryImage = CaptureControl(frm)

        Dim pd As New PrintDocument

        ' PrintPage reads memoryImage, so the capture must exist before Print is called.
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        Dim ppd As New PrintDialog
        ppd.Document = pd
        ' The Finally block disposes the capture and the printing objects whether the dialog is
        ' cancelled, printing succeeds or an exception passes up to the caller.
        Try
            Dim result As DialogResult = ppd.ShowDialog()
            If result = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            ' 印刷終了処理
            memoryImage.Dispose()
            pd.Dispose()
            ppd.Dispose()
        End Try
    End Sub

    ' コントロールのキャプチャ
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap

        Dim dcDest As IntPtr, dcSrc As IntPtr

        ' Copies what is on screen in the control's client area: BitBlt moves pixels from the
        ' control's device context to one on a bitmap of the same size.
        Dim gs As Graphics = ctrl.CreateGraphics

        ' コントロールのサイズのImageオブジェクトを作成する

        Dim img As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, gs)
        Dim g As Graphics = Graphics.FromImage(img)

        ' デバイスコンテキストの取得
        dcSrc = gs.GetHdc()
        dcDest = g.GetHdc()
        ' 描画先にImageを描画する.
        BitBlt(dcDest, 0, 0, img.Width, img.Height, dcSrc, 0, 0, SRCCOPY)
        ' デバイスコンテキストの開放 
        gs.ReleaseHdc(dcSrc)
        ' Both device contexts are released before their Graphics objects are disposed; a Graphics
        ' cannot be drawn with while its HDC is held.
        g.ReleaseHdc(dcDest)


        g.Dispose()
        gs.Dispose()

        Return img
    End Function

    ' 印刷
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' グラフィックを描画
        ' 倍率を求める

        Dim imgWidth As Integer
        Dim imgHeight As Integer

        imgWidth = memoryImage.Width
        imgHeight = memoryImage.Height

        ' Scales to three quarters. Integer × 3 / 4 yields a Double that is rounded back to
        ' Integer with banker's rounding, so a width of 802 gives 601.5, stored as 602.
        imgWidth = imgWidth * 3 / 4
        imgHeight = imgHeight * 3 / 4

        ' 印刷領域に描画する(ImageオブジェクトをPrintDocumentにセット)
        e.Graphics.DrawImage(memoryImage, 35, 35, imgWidth, imgHeight)

    End Sub
#End Region

    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing, such as no printer being installed, ends the
        ' handler with an error message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)
    End Sub

    Private Sub switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switch.Click
        ' count alternates: 1 → English text (count 0) → Japanese text (count 1). It starts at 1,
        ' so the first click shows English.
        If count = 0 Then
            ' count 0 means English is showing: this branch restores the Japanese captions and
            ' fonts and sets count to 1.
            switch.Text = "日/英"
            'タイトル
            Me.Text = "正規母集団の分散が既知で、平均を推測"
            '共通
            Label46.Text = "グラフ横軸をずらす"
            count = count + 1

            ButtonVer.Text = "バージョン情報"
            ButtonVer.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Menuにもどる"
            Button4.Text = "説明書を見る"
            Label8.Text = "平均についての事前情報が全く得られていない場合"
            Label9.Text = "平均についての事前情報が自然共役事前分布(平均μ  ,分散σ    の正規分布)として得られている場合"
            Label10.Text = "観測値標本数　ｎ"
            Label11.Text = "観測値の平均　ｘ"
            Label11.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label12.Text = "既知の分散σ"
            Label13.Text = "事前分布の分散σ"
            Label14.Text = "事前分布の平均μ"
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            Label26.Text = "（ N(μ，σ　  ) は正規分布 ）"
            Label3.Text = "（青線）"
            Label2.Text = "母集団の平均の事後分布"
            Label1.Text = "母集団の平均の事前分布"
            Label4.Text = "（赤線）"
            ' These seven labels are shown only with Japanese captions and hidden with English
            ' ones.
            Label35.Visible = True
            Label28.Visible = True
            Label29.Visible = True
            Label30.Visible = True
            Label31.Visible = True
            Label32.Visible = True
            Label33.Visible = True
            ' Readouts get fixed start values here; the next Paint rewrites the ones it owns from
            ' the current inputs.
            LabelPrebunsan.Text = "10"
            LabelPreheikin.Text = "0"
            Labelleft.Text = "-100"
            Labelmid.Text = "0"
            Labelright.Text = "100"
            Label38.Text = "2"
            Label39.Text = "範囲下限"
            Label40.Text = "範囲上限"
            LabelKagen.Text = "-100"
            Label43.Text = "事後分布の95％確信区間"
            Label44.Text = "("
            Label47.Text = "±"
            Label49.Text = ")"
            Label48.Text = "事前分布で平均μ　が"
            Label41.Text = "事後分布で平均μ　が"
            Label45.Text = "の範囲で存在する確率≒"
            Label50.Text = "と"
            Label53.Text = "の範囲で存在する確率≒"
            Label55.Text = "と"
            Labelpost.Text = "1"
            Label42.Visible = True
            ' Label34 moves between x 104 and x 130 depending on the language.
            Label34.Location = New System.Drawing.Point(104, 294)
            Labelpostdist.Text = " "
            Button1.Text = "note"
            Button5.Text = "初期表示"
            Label46.Text = "グラフ横軸をずらす"
            ButtonPO.Text = "画面を印刷する"
            'タイトル
            Me.Text = "正規母集団の分散が既知で、平均を推測"
        ElseIf count = 1 Then
            switch.Text = "JPN/EN"
            'JPN->ENG
            ButtonVer.Text = "Version information"
            ButtonVer.Font = New Font("MS UI Gothic", 8, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Back to Menu"
            Button3.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button4.Text = "Instructions"
            Label8.Text = "No prior information on mean"
            Label9.Text = "Prior information on mean is obtained as a natural conjugate prior distribution N( μo, σo^2)"
            Label10.Text = "Observed sample size：ｎ"
            Label10.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "Mean of observed values：ｘ"
            Label11.Font = New Font("MS UI Gothic", 8.5, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label12.Text = "σ^2 known"
            Label13.Text = "σo^2 of prior dist."
            Label14.Text = "μo of prior dist."
            Label15.Text = "Select one of the following"
            Label26.Text = "（ N(μ，σ^2 ) : normal dist. ）"
            Label3.Text = "（Blue）"
            Label2.Text = "Posterior dist. of mean of population"
            Label1.Text = "Prior dist. of mean of population"
            Label4.Text = "（Red）"
            Label35.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            Label30.Visible = False
            Label31.Visible = False
            Label32.Visible = False
            Label33.Visible = False
            LabelPrebunsan.Text = "10"
            LabelPreheikin.Text = "0"
            Labelleft.Text = "-100"
            Labelmid.Text = "0"
            Labelright.Text = "100"
            Label38.Text = "2"
            Label39.Text = "Lower limit"
            Label40.Text = "Upper limit"
            LabelKagen.Text = "-100"
            Label43.Text = "95％CI of post.dist."
            Label44.Text = "("
            Label47.Text = "±"
            Label49.Text = ")"
            Label48.Text = "In the prior dist., in the range of "
            Label41.Text = "In the post. dist., in the range of"
            Label45.Text = ", the probability of μo≒"
            Label50.Text = "～"
            Label53.Text = ", the probability of μ≒"
            Label55.Text = "～"
            Label34.Location = New System.Drawing.Point(130, 294)
            Labelpost.Text = "1"
            Label42.Visible = False
            Button5.Text = "Refresh"
            Label46.Text = "Move axis ←→"
            ButtonPO.Text = "Print"
            Button1.Text = "Note"
            Labelpostdist.Text = "post. : posterior   dist. : distribution "
            'タイトル
            Me.Text = "Inference of μ with a known σ^2 (μ: mean, σ^2: variance )"
            'JPN->ENG
            count = 0
        Else
            ' Any count other than 0 or 1 is reset to 0, so the next click shows Japanese.
            count = 0

        End If
    End Sub
End Class
