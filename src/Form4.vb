' Plots two scaled inverse chi-square densities for a normal population's variance: the prior
' curve in blue and the posterior curve in red. It also estimates the probability that the
' variance lies below a chosen limit. The Paint handler reads the input controls, derives the
' degrees of freedom and scale for the selected radio-button mode, samples both densities at 250
' points, scales them to a shared peak height and draws them. Most value-changed handlers first
' call Refresh, which repaints right away, and then rewrite the summary labels from the same
' inputs. Printing copies the form's client area into a bitmap with BitBlt and prints it at
' three-quarter size. A toggle button swaps the captions between Japanese and English.
Imports System.Runtime.InteropServices

''' <summary>
''' The fields below are shared by Paint and the event handlers. Paint re-reads the controls into
''' most of them on every repaint, so values a handler leaves behind only last until the next paint.
''' </summary>
Public Class Form4
    Inherits System.Windows.Forms.Form

    Public F4_form() As Form4
    ''' <summary>
    ''' Used both as the exponent in the density formula and as the index into gmA. It must
    ''' therefore stay between 0 and 30, the table's 31 entries, or Paint throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Dim jiyuDo As Int64                       '判断に使う分散(６の周辺事後分布)の自由度
    ''' <summary>
    ''' Scale of the red curve. In the first mode it is the raw sum-of-squares bar value. In the
    ''' second mode it also includes the prior scale and a mean-difference term.
    ''' </summary>
    Dim hehoWa As Double                       '               分散(    〃             )の和
    Dim sampleSu As Int64                       'サンプルの数
    Dim bunsan As Double                       'サンプルの分散
    Dim heikin As Double                                     '   平均
    Dim myu As Double                                        'サンプルを作るときの母集団の平均
    ''' <summary>
    ''' Indexed by degree of freedom ν. Entry ν is the divisor that normalizes the density in Paint.
    ''' The handlers cap the two NumericUpDown values at a sum of 29, which keeps every index used
    ''' here within the 31 entries.
    ''' </summary>
    Dim gmA As Double() = {1, 1.772453851, 1, 0.886226925, 1, 1.329340388, 2, 3.32335097, 6, 11.63172839, 24, 52.34277778, 120, 287.8852778, 720, 1871.254305, 5040, 14034.40729, 40320, 119292.462, 362880, 1133278.389, 3628800, 11899423.08, 39916800, 136843365.4, 479001600, 1710542068, 6227020800, 23092317917, 87178291200}  'ｇｍ（ｘ）
    ''' <summary>
    ''' Int64, so the prior scale taken from maeshakuBar is always a whole number.
    ''' </summary>
    Dim shakudo As Int64                                       '前分布の尺度母数
    ''' <summary>
    ''' Prior degree of freedom from NumericUpDown1. It is also used as a gmA index for the blue
    ''' curve.
    ''' </summary>
    Dim maejiyuDo As Int64                                     '前分布の自由度
    ''' <summary>
    ''' Bar value divided by 10, so it carries one decimal. A bar value of 25 gives 2.5.
    ''' </summary>
    Dim preheikin As Double                           'あらかじめ考えている平均
    ''' <summary>
    ''' Same tenths scaling as preheikin, read from kansokuheikinBar.
    ''' </summary>
    Dim kansokuheikin As Double                           '観測値の平均

    Dim i As Integer
    ''' <summary>
    ''' Pixel x of each of the 251 sample points, 2 pixels apart from x = 450. Index 0 is filled by
    ''' the drawing loops rather than the sampling loop.
    ''' </summary>
    Dim X1(250) As Integer
    ''' <summary>
    ''' Raw posterior density at sample i, whose variance value is sc * i. The sampling loop starts
    ''' at 1, so index 0 stays 0 and the curve starts on the baseline.
    ''' </summary>
    Dim yY1(250) As Double
    ''' <summary>
    ''' Pixel y of the red curve. During the probability pass it holds height + 50. The drawing loop
    ''' then flips it into screen coordinates.
    ''' </summary>
    Dim Y1(250) As Integer
    ''' <summary>
    ''' Height of the posterior density at its mode. It is compared with maxY2 to pick a common
    ''' vertical scale.
    ''' </summary>
    Dim maxY1 As Double
    Dim yY2(250) As Double
    Dim Y2(250) As Integer
    Dim maxY2 As Double
    ''' <summary>
    ''' Larger of the two peaks. Both curves are divided by it so they share one vertical scale and
    ''' the taller one reaches the top.
    ''' </summary>
    Dim maxY As Double
    ''' <summary>
    ''' Variance units per sample step. The same 0–6 mapping from yokoScaleBar is repeated in Paint,
    ''' yokoScaleBar_ValueChanged and TrackBarJogen_ValueChanged, so a change must be made in all
    ''' three.
    ''' </summary>
    Dim sc As Double
    Dim sci As Integer
    Dim daii As Integer
    ''' <summary>
    ''' Language state read by switch_Click.
    ''' </summary>
    Dim count As Integer = 1

    '印刷使う変数
    Private memoryImage As Bitmap
    ''' <summary>
    ''' Raster operation passed to BitBlt that copies source pixels straight to the destination.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' GDI BitBlt, used by CaptureControl to copy pixels from one device context into another.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
        ByVal nXDest As Integer, ByVal nYDest As Integer, _
        ByVal nWidth As Integer, ByVal nHeight As Integer, _
        ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
        ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean

#Region "Form4_Load"
    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'FormのKeyPressイベントを捕捉する
        Me.KeyPreview = True
    End Sub
#End Region

#Region "Form4_KeyPress"
    Dim ag As String
    Dim ah As String
    Private Sub Form4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ah = ah + e.KeyChar
        If ah.Length >= 5 Then
            ah = ah
        End If

        If ah.Length = 5 And String.Compare(ah, "kenta") = 0 Then
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Each repaint rebuilds the chart from the current control values rather than from whatever
    ''' the handlers stored. It draws through CreateGraphics instead of e.Graphics.
    ''' </summary>
    Private Sub 周辺事後分散推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' HScrollBar2 slides both mean bars' ranges together in steps of 1.0 (10 bar units). At
        ' scroll value 5 the range is -995 to 1005, shown as -99.5 to 100.5.
        kansokuheikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        ' Two Graphics objects and two pens: red with gr for the posterior, blue with h for the
        ' prior. All four are disposed at the end of the method.
        Dim gr As System.Drawing.Graphics = Me.CreateGraphics()
        Dim p As New System.Drawing.Pen(Drawing.Color.Blue, 2)
        Dim h As System.Drawing.Graphics = Me.CreateGraphics()
        Dim e2 As New System.Drawing.Pen(Drawing.Color.Red, 2)

        Label19.Text = heihouwaBar.Value
        Label17.Text = maeshakuBar.Value

        maejiyuDo = NumericUpDown1.Value
        shakudo = maeshakuBar.Value
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        LabelmaeHeikin.Text = maeHeikinBar.Value / 10
        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        sci = yokoScaleBar.Value
        ' Picks the step per sample. With sci = 2, sc is 0.04, so the right edge (sample 250) is
        ' 10 and the midpoint label is 5.
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2.0
        ' Variance values at the right edge and the middle of the plotted range, sample 250 and
        ' sample 125.
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125


        ' No-prior mode: ν = n - 1 and λ = S. For n = 10 and S = 36 this gives ν = 9 and λ = 36.
        ' Prior-related labels are masked with *** because no prior curve is drawn.
        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
            p.Width = 0
        End If
        ' Conjugate-prior mode: ν = n + ν0, and λ = S + λ0 + (ν0+1)·n·(x̄−μ0)²/(ν0+1+n). For S =
        ' 10, λ0 = 5, ν0 = 3, n = 4, x̄ = 2 and μ0 = 1, the extra term is 4·4·1/8 = 2, so λ = 17
        ' and ν = 7.
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                   + shakudo _
                   + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If

        maxY1 = 1
        maxY2 = 1
        ' Samples both densities at x = sc·i. Starting at i = 1 keeps x above zero, so the
        ' exponent's λ/(2x) never divides by zero.
        For i = 1 To 250
            X1(i) = 2 * i + 450
            ' Density (λ/2)^(ν/2) / gmA(ν) · x^(−ν/2−1) · exp(−λ/(2x)), here with the prior's ν0
            ' and λ0. In the no-prior mode this value is overwritten with 0 further down the loop.
            yY2(i) = (1 / (gmA(maejiyuDo))) * Math.Pow((shakudo / 2), (maejiyuDo / 2)) * (Math.Pow((sc * i), (-1 * (maejiyuDo / 2) - 1))) * Math.Exp(-1 * (shakudo / (2 * sc * i)))
            yY1(i) = (1 / (gmA(jiyuDo))) * Math.Pow((hehoWa / 2), (jiyuDo / 2)) * (Math.Pow((sc * i), (-1 * (jiyuDo / 2) - 1))) * Math.Exp(-1 * (hehoWa / (2 * sc * i)))
            ' The same density evaluated at its mode x = λ/(ν+2), where the exponent reduces to
            ' −(ν+2)/2. The result does not depend on i, so every pass gives the same peak.
            maxY2 = (1 / (gmA(maejiyuDo))) * Math.Pow((shakudo / 2), (maejiyuDo / 2)) * (Math.Pow((shakudo / (maejiyuDo + 2)), (-1 * (maejiyuDo / 2) - 1))) * Math.Exp(-1 * (shakudo / (((2 * shakudo) / (maejiyuDo + 2)))))
            maxY1 = (1 / (gmA(jiyuDo))) * Math.Pow((hehoWa / 2), (jiyuDo / 2)) * (Math.Pow((hehoWa / (jiyuDo + 2)), (-1 * (jiyuDo / 2) - 1))) * Math.Exp(-1 * (hehoWa / (((2 * hehoWa) / (jiyuDo + 2)))))

            ' When the mode falls closer to 0 than half a step, no sample lands near it. The first
            ' sample is then raised to the peak height so the curve still shows it. Example: λ =
            ' 1, ν = 9, sc = 0.2 gives 0.0909 / 0.2 = 0.45, which rounds to 0.
            If CType(Math.Round(((hehoWa) / (jiyuDo + 2)) / sc), Integer) = 0 Then
                yY1(1) = maxY1
            End If

            If CType(Math.Round(((shakudo) / (maejiyuDo + 2) / sc)), Integer) = 0 Then
                yY2(1) = maxY2
            End If

            If RadioButton1.Checked = True Then
                yY2(1) = 0
                yY2(i) = 0
                maxY2 = 1
            End If
        Next
        If maxY2 < maxY1 Then maxY = maxY1
        If maxY2 >= maxY1 Then maxY = maxY2
        If RadioButton1.Checked = True Then maxY = maxY1
        ' Converts densities to pixel heights from 50 (zero) to 300 (the common peak). A density
        ' of half maxY becomes 125 + 50 = 175.
        For i = 0 To 250
            X1(0) = 450
            Y2(i) = CType(Math.Round((yY2(i) / maxY) * 250), Integer) + 50
            Y1(i) = CType(Math.Round((yY1(i) / maxY) * 250), Integer) + 50
        Next
        ' Both checked samples at the baseline means the red curve is crushed at the left edge for
        ' this scale, so the warning asks the user to change the horizontal scale. If only one of
        ' the two samples is above the baseline, neither line runs and the label keeps its
        ' previous state.
        If Y1(80) <= 50 And Y1(170) <= 50 Then ChuiLabel.Visible = True
        If Y1(80) > 50 And Y1(170) > 50 Then ChuiLabel.Visible = False

        ' es is the prior probability and e0 the posterior probability below the chosen limit,
        ' built from the pixel heights just computed.
        Dim e0 As Double = 0
        Dim es As Double = 0
        ' Sums the heights above the baseline for samples 0 up to the limit trackbar's value.
        ' Sample 0 is always zero, so it adds nothing.
        For d = 0 To TrackBarJogen.Value
            es = es + Y2(d) - 50
            e0 = e0 + Y1(d) - 50
        Next
        ' Heights are density / maxY · 250, so H / 250 · maxY recovers the summed densities, and
        ' multiplying by sc turns that sum into a rectangle-rule area. Example: H = 5000, maxY =
        ' 0.1, sc = 0.04 gives 20 · 0.1 · 0.04 = 0.08. Pixel rounding makes the result
        ' approximate, and it is capped at 1.
        es = (es / 250) * maxY * sc
        e0 = (e0 / 250) * maxY * sc
        If es >= 1 Then es = 1
        If e0 >= 1 Then e0 = 1
        LabelPost.Text = Math.Round(e0, 4)
        probValue.Text = Math.Round(es, 4)
        ' The prior probability has no meaning without a prior, so it is masked.
        If RadioButton1.Checked = True Then probValue.Text = "***"

        ' Recomputes the heights and flips them to screen y = 300 − height. The baseline sits at y
        ' = 300 and the peak at y = 50.
        For i = 0 To 250
            X1(0) = 450
            Y2(i) = CType(Math.Round((yY2(i) / maxY) * 250), Integer) + 50
            Y2(i) = 350 - Y2(i)
            Y1(i) = CType(Math.Round((yY1(i) / maxY) * 250), Integer) + 50
            Y1(i) = 350 - Y1(i)
            ' A zero-length line marks each sample point. The next loop joins the points.
            gr.DrawLine(e2, X1(i), Y1(i), X1(i), Y1(i))
            h.DrawLine(p, X1(i), Y2(i), X1(i), Y2(i))
        Next
        ' Stops at 249 because each segment uses point i + 1. Its 250 segments join all 251
        ' points.
        For i = 0 To 249
            gr.DrawLine(e2, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            h.DrawLine(p, X1(i), Y2(i), X1(i + 1), Y2(i + 1))
        Next
        p.Dispose()
        e2.Dispose()
        h.Dispose()
        gr.Dispose()
    End Sub


    ''' <summary>
    ''' Refresh repaints at once, before the label updates below. The chart is still current because
    ''' Paint reads the controls itself.
    ''' </summary>
    Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar.ValueChanged
        Me.Refresh()
        Label19.Text = heihouwaBar.Value
        Label17.Text = maeshakuBar.Value
        maejiyuDo = NumericUpDown1.Value
        shakudo = maeshakuBar.Value
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        jiyuDo = NumericUpDown2.Value + maejiyuDo
        ' Preliminary values without the mean-difference term. They remain in effect only if
        ' neither radio button is checked, because each mode branch below replaces them.
        hehoWa = heihouwaBar.Value _
               + shakudo
        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
        End If
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                       + shakudo _
                       + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If
    End Sub


    ''' <summary>
    ''' Keeps n + ν0 at most 29, so the posterior degree of freedom stays inside gmA. With ν0 = 20
    ''' and n = 12, ν0 is set to 17. That assignment raises NumericUpDown1_ValueChanged, which sees
    ''' a sum of exactly 29, does not clamp again, and repaints with the clamped pair.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown2.Value > 29 Then
            NumericUpDown1.Value = 29 - NumericUpDown2.Value
        End If
        Label19.Text = heihouwaBar.Value
        Label17.Text = maeshakuBar.Value
        maejiyuDo = NumericUpDown1.Value
        shakudo = maeshakuBar.Value
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        jiyuDo = NumericUpDown2.Value + maejiyuDo
        hehoWa = heihouwaBar.Value _
               + shakudo

        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
        End If
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                       + shakudo _
                       + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of NumericUpDown2_ValueChanged: here the sample size is the value lowered to keep the
    ''' sum at 29 or less.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown2.Value > 29 Then
            NumericUpDown2.Value = 29 - NumericUpDown1.Value
        End If
        Label19.Text = heihouwaBar.Value
        Label17.Text = maeshakuBar.Value
        maejiyuDo = NumericUpDown1.Value
        shakudo = maeshakuBar.Value
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        jiyuDo = NumericUpDown2.Value + maejiyuDo
        hehoWa = heihouwaBar.Value _
               + shakudo

        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
        End If
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                       + shakudo _
                       + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If
    End Sub

    Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar.ValueChanged
        ' Before the window exists (InitializeComponent) CreateGraphics would create it too early.
        If Not IsHandleCreated Then Exit Sub
        Me.Refresh()
        Dim gr As System.Drawing.Graphics = Me.CreateGraphics()
        Dim p As New System.Drawing.Pen(Drawing.Color.Blue, 1)
        Dim h As System.Drawing.Graphics = Me.CreateGraphics()
        Dim e2 As New System.Drawing.Pen(Drawing.Color.Red, 1)
        p.Dispose()
        e2.Dispose()
        h.Dispose()
        gr.Dispose()
        ' The label and field updates follow the same pattern as the other input handlers, so λ0
        ' changes the prior curve and, in the second mode, the posterior scale.
        Label19.Text = heihouwaBar.Value
        Label17.Text = maeshakuBar.Value
        maejiyuDo = NumericUpDown1.Value
        shakudo = maeshakuBar.Value
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        jiyuDo = NumericUpDown2.Value + maejiyuDo
        hehoWa = heihouwaBar.Value _
               + shakudo
        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
        End If
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                       + shakudo _
                       + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If
    End Sub

    ''' <summary>
    ''' The limit labels show TrackBarJogen.Value · sc, so they must be refreshed whenever the step
    ''' changes, even though the trackbar itself has not moved.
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
        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
    End Sub

    Private Sub Form4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub

    ''' <summary>
    ''' Process.Start with a file path opens the file in the program the shell associates with its
    ''' type.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' The manual is looked up in the executable's folder, not the process's current
        ' directory.
        If Not System.IO.File.Exists(ManualPath) Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Return
        End If

        Dim myprocess As System.Diagnostics.Process = System.Diagnostics.Process.Start(ManualPath)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub


    ''' <summary>
    ''' Moves the limit marker to x = 450 + 2·value, the same mapping as X1, so it sits over the
    ''' sample the probability sum stops at. Value 100 puts it at x = 650, a limit of 100 · sc.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New System.Drawing.Point(450 + TrackBarJogen.Value * 2, 50)
        sci = yokoScaleBar.Value
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2.0
        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
        If RadioButton1.Checked = True Then probValue.Text = "***"
    End Sub

    ''' <summary>
    ''' The prior mean enters only the mean-difference term of the posterior scale, so only the
    ''' second mode's values change here.
    ''' </summary>
    Private Sub maeHeikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar.ValueChanged
        Me.Refresh()
        LabelmaeHeikin.Text = maeHeikinBar.Value / 10
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
        End If
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                       + shakudo _
                       + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If


    End Sub

    ''' <summary>
    ''' Same recalculation as for the prior mean, since the observed mean appears in the same term.
    ''' </summary>
    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar.ValueChanged
        Me.Refresh()
        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
        End If
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                       + shakudo _
                       + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If
    End Sub

    Private Sub maebunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
        preheikin = maeHeikinBar.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value - 1
            hehoWa = heihouwaBar.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
            LabelmaeHeikin.Text = "***"
            Label17.Text = "***"
            Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
            probValue.Text = "***"
        End If
        If RadioButton2.Checked = True Then
            jiyuDo = NumericUpDown2.Value + maejiyuDo
            hehoWa = heihouwaBar.Value _
                       + shakudo _
                       + ((maejiyuDo + 1) * NumericUpDown2.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin)) / (maejiyuDo + 1 + NumericUpDown2.Value)
            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = Math.Round(hehoWa, 4)
        End If
    End Sub

    ''' <summary>
    ''' Paint reads the radio buttons' Checked state, so a repaint is enough to switch modes.
    ''' Switching fires both CheckedChanged handlers and so repaints twice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Restores default inputs. Each assignment whose value actually changes fires that control's
    ''' ValueChanged handler, so the chart repaints several times during the reset.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        HScrollBar2.Value = 0
        RadioButton1.Checked = True
        LabelmaeHeikin.Text = "***"
        ' Setting ν0 = 1 before n = 2 keeps the sum at 3, far below the 29 cap, so neither clamp
        ' runs.
        NumericUpDown1.Value = 1
        Label17.Text = "***"
        NumericUpDown2.Value = 2
        Labelkansokuheikin.Text = 0
        Label19.Text = 1
        ' Restores the range that Paint derives for a scroll value of 0 before setting Value to 0,
        ' so the value lies inside the bar's range.
        maeHeikinBar.Minimum = -1000
        maeHeikinBar.Maximum = 1000
        maeHeikinBar.Value = 0
        maeshakuBar.Value = 1
        kansokuheikinBar.Minimum = -1000
        kansokuheikinBar.Maximum = 1000
        kansokuheikinBar.Value = 0
        heihouwaBar.Value = 1
        yokoScaleBar.Value = 0
        LabelJogen.Text = 0
        TrackBarJogen.Value = 0
        Label200.Text = 0
        Label201.Text = 0
        Label202.Text = 0
        Label203.Text = 0
        probValue.Text = "***"
        LabelPost.Text = 0
    End Sub
    Private Sub HScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Me.Refresh()
    End Sub

#Region "PrintForm Function"
    ''' <summary>
    ''' Capture happens before the print dialog opens, so the dialog is not over the form when its
    ''' pixels are copied.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)

        '印刷するForm全体をBitmapとして取得する
        Me.memoryImage = Me.CaptureControl(frm)

        'PrintDocumentオブジェクトの作成
        Dim pd As New System.Drawing.Printing.PrintDocument

        '印刷ボタンをクリックしたときに印刷するメソッドを追加
        AddHandler pd.PrintPage, AddressOf Me.PrintDocument1_PrintPage

        'PrintDialogオブジェクトの作成
        Dim ppd As New PrintDialog

        'PrintDocumentを指定
        ppd.Document = pd


        ' Finally disposes the bitmap, dialog and document even if printing throws. The exception
        ' then propagates to ButtonPO_Click's error handler.
        Try
            '印刷ダイアログを表示
            If ppd.ShowDialog() = DialogResult.OK Then
                ' Print raises PrintPage synchronously, and that handler reads memoryImage. The
                ' bitmap may only be disposed after this call returns.
                pd.Print()
            End If
        Finally
            '後始末
            Me.memoryImage.Dispose()
            ppd.Dispose()
            pd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Returns a new bitmap of the control's client area, holding the pixels currently shown on
    ''' screen. The caller owns the bitmap and must dispose it.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのGraphicsオブジェクトを取得する
        Dim cg As Graphics = ctrl.CreateGraphics()
        '描画先とするImageオブジェクトを作成する
        Dim canvas As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, cg)
        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim g As Graphics = Graphics.FromImage(canvas)

        'コントロールの表示領域をImageオブジェクトに描画する
        Dim hdc As IntPtr = cg.GetHdc()
        ' GetHdc locks each Graphics until ReleaseHdc. Both handles are released before the
        ' Graphics objects are disposed.
        Dim memhdc As IntPtr = g.GetHdc()
        ' Copies the whole client area pixel for pixel from the control's device context into the
        ' bitmap's.
        BitBlt(memhdc, 0, 0, canvas.Width, canvas.Height, _
            hdc, 0, 0, SRCCOPY)
        cg.ReleaseHdc(hdc)
        g.ReleaseHdc(memhdc)

        g.Dispose()
        cg.Dispose()

        Return canvas
    End Function
    ''' <summary>
    ''' Draws the captured image on a single page, since HasMorePages is left at its default. A
    ''' 1000×600 capture prints as 750×450.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim newWidth As Integer = memoryImage.Width
        Dim newHeight As Integer = memoryImage.Height
        ' Integer times 0.75 is a Double, which is rounded back to Integer on assignment. A width
        ' of 1001 becomes 751.
        newWidth = newWidth * 0.75
        newHeight = newHeight * 0.75

        ' Offset of 35 in each direction from the page origin, in the page's default units.
        e.Graphics.DrawImage(memoryImage, 35, 35, newWidth, newHeight)

    End Sub

    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any error from the capture, the dialog or printing jumps to L0 and is shown to the
        ' user.
        On Error GoTo L0
        PrintForm(Me)
        ' Exit Sub keeps the normal path from falling into the error handler below.
        Exit Sub

L0:
        MessageBox.Show(Err.Description)

    End Sub
#End Region
    ''' <summary>
    ''' Clicks move count between 0 and 1. At 0 the Japanese texts are applied and count becomes 1.
    ''' At 1 the English texts are applied and count goes back to 0. count starts at 1, so the first
    ''' click after startup applies English.
    ''' </summary>
    Private Sub switch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles switch.Click
        ' Both language branches set mostly the same properties, so the form can alternate
        ' cleanly. The Japanese branch also shows 24 labels that the English branch hides, and it
        ' sets Label6, which the English branch leaves unchanged.
        If count = 0 Then
            count += 1
            switch.Text = "日/英"
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Text = "分散σ  についての事前情報が全くない場合"
            Button4.Text = "説明書を見る"
            Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Menuにもどる"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            Button1.Text = "note"
            Label4.Text = "（赤線）"
            Label3.Text = "（青線）"
            Label2.Text = "母集団の分散の周辺事後分布"
            Label1.Text = "母集団の分散の周辺事前分布"
            Label6.Location = New System.Drawing.Point(224, 437)
            Label6.Name = "Label6"
            Label6.Size = New System.Drawing.Size(8, 24)
            Label6.TabIndex = 117
            Label6.Text = "："
            Label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"
            Label16.Text = "（Χ"
            Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label28.Text = "－２"
            Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label29.Text = "－２"
            Label30.Text = "Χ"
            Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label5.Text = "－２"
            Label7.Text = "Χ"
            Label31.Text = "："
            Label12.Text = "2"
            Label36.Text = "グラフ横軸のスケールを変える"
            ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ChuiLabel.ForeColor = System.Drawing.Color.Red
            ChuiLabel.Name = "ChuiLabel"
            ChuiLabel.TabIndex = 161
            ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
            ChuiLabel.Visible = False
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Location = New System.Drawing.Point(720, 477)
            Label53.Name = "Label53"
            Label53.Size = New System.Drawing.Size(182, 18)
            Label53.TabIndex = 216
            Label53.Text = "の範囲で存在する確率≒"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label46.Location = New System.Drawing.Point(720, 445)
            Label46.Name = "Label46"
            Label46.Size = New System.Drawing.Size(182, 18)
            Label46.TabIndex = 210
            Label46.Text = "の範囲で存在する確率≒"
            Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label48.Location = New System.Drawing.Point(648, 445)
            Label48.Name = "Label48"
            Label48.Size = New System.Drawing.Size(22, 18)
            Label48.TabIndex = 208
            Label48.Text = "と"
            Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Location = New System.Drawing.Point(648, 481)
            Label55.Name = "Label55"
            Label55.Size = New System.Drawing.Size(22, 18)
            Label55.TabIndex = 214
            Label55.Text = "と"
            Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label58.Location = New System.Drawing.Point(440, 477)
            Label58.Name = "Label58"
            Label58.Size = New System.Drawing.Size(160, 23)
            Label58.TabIndex = 205
            Label58.Text = "事後分布で分散σ　が"
            Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label59.Location = New System.Drawing.Point(440, 445)
            Label59.Name = "Label59"
            Label59.Size = New System.Drawing.Size(160, 23)
            Label59.TabIndex = 204
            Label59.Text = "事前分布で分散σ　が"
            Label49.Text = "範囲上限"
            Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label60.Text = "事前情報の平均μ"
            Label61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label61.Text = "観測値の平均　x"
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Text = "事前情報の尺度母数λ"
            Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label63.Text = "事前情報の自由度ν"
            Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label64.Text = "観測値の偏差平方和S"
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label65.Text = "観測値標本数　ｎ"
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button5.Location = New System.Drawing.Point(0, 118)
            Button5.Name = "Button5"
            Button5.Size = New System.Drawing.Size(104, 23)
            Button5.TabIndex = 261
            Button5.Text = "初期表示"
            Label33.Text = "平均の選択範囲をずらす"
            Label72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label72.Location = New System.Drawing.Point(144, 64)
            Label72.Name = "Label72"
            Label72.Size = New System.Drawing.Size(296, 80)
            Label72.TabIndex = 302
            Label72.Text = "平均μと分散σ　についての事前情報が自然共役事前分布(平均μ　分散σ　 " & _
                    "の正規分布と、自由度ν　、尺度母数λ　の逆カイ二乗分布の積)として得られている場合。" & _
                    "　　　　　　　　ただし、σ ×ν = s　=λ　,　ν = n - 1"
            Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label57.Text = "事前情報の偏差平方和ｓ"
            Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label74.Text = "事前情報の標本数ｎ"
            ButtonPO.Text = "画面を印刷する"
            Label75.Location = New System.Drawing.Point(107, 328)
            Label75.Name = "Label75"
            Label75.Size = New System.Drawing.Size(16, 6)
            Label75.TabIndex = 323
            Label75.Text = "―"
            Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label76.Location = New System.Drawing.Point(12, 392)
            Label76.Name = "Label76"
            Label76.Size = New System.Drawing.Size(156, 16)
            Label76.TabIndex = 325
            Label76.Text = "=観測値の標本不偏分散×(n-1)"
            Label76.Visible = False
            Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label77.Location = New System.Drawing.Point(32, 264)
            Label77.Name = "Label77"
            Label77.Size = New System.Drawing.Size(128, 11)
            Label77.TabIndex = 326
            Label77.Text = "事前情報の標本不偏分散"
            Label77.Visible = False
            ' These 24 labels appear only with the Japanese captions. The English branch hides the
            ' same set.
            Label9.Visible = True
            Label10.Visible = True
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            Label14.Visible = True
            Label18.Visible = True
            Label27.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label45.Visible = True
            Label47.Visible = True
            Label50.Visible = True
            Label51.Visible = True
            Label52.Visible = True
            Label54.Visible = True
            Label56.Visible = True
            Label66.Visible = True
            Label67.Visible = True
            Label68.Visible = True
            Label69.Visible = True
            Label70.Visible = True
            Label71.Visible = True
            Label73.Visible = True
            Me.Text = "正規母集団の平均と分散が未知で、分散を推測する"

        Else
            ' A count other than 0 or 1 changes no captions and only resets count to 0, so the
            ' next click applies Japanese.
            If count = 1 Then
                switch.Text = "JPN/EN"
                Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label15.Text = "Select one of the following"
                Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label8.Text = "No prior information on variance σ^2"
                Button4.Text = "Instructions"
                Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Button3.Text = "Back to Menu"
                ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                ButtonVer.Text = "Version information"
                Button1.Text = "Note"
                Label4.Text = "（Red）"
                Label3.Text = "（Blue）"
                Label2.Text = "marginal post. distribution of σ^2 of population："
                Label1.Text = "marginal prior distribution of σ^2 of population："
                Label26.Text = "(ν，λ) is Inverse chi square distribution. ν：DOF＝degree of freedom ，λ：Scale)"
                Label16.Text = "（Χ"
                Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label28.Text = "－２"
                Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label29.Text = "－２"
                Label30.Text = "Χ"
                Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label5.Text = "－２"
                Label7.Text = "Χ"
                Label31.Text = "："
                Label12.Text = "2"
                Label36.Text = "Change the scale on the horizontal axis ←→"
                ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                ChuiLabel.ForeColor = System.Drawing.Color.Red
                ChuiLabel.Name = "ChuiLabel"
                ChuiLabel.TabIndex = 161
                ChuiLabel.Text = "When calculating the probability, adjust the scale on the horizontal axis of the " & _
                    "graph."
                ChuiLabel.Visible = False
                Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label53.Location = New System.Drawing.Point(720, 477)
                Label53.Name = "Label53"
                Label53.Size = New System.Drawing.Size(182, 18)
                Label53.TabIndex = 216
                Label53.Text = ", the probability of σ^2≒"
                Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                Label46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label46.Location = New System.Drawing.Point(720, 445)
                Label46.Name = "Label46"
                Label46.Size = New System.Drawing.Size(182, 18)
                Label46.TabIndex = 210
                Label46.Text = ", the probability of σ^2≒"
                Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label48.Location = New System.Drawing.Point(648, 445)
                Label48.Name = "Label48"
                Label48.Size = New System.Drawing.Size(22, 18)
                Label48.TabIndex = 208
                Label48.Text = "to"
                Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label55.Location = New System.Drawing.Point(648, 481)
                Label55.Name = "Label55"
                Label55.Size = New System.Drawing.Size(22, 18)
                Label55.TabIndex = 214
                Label55.Text = "to"
                Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
                Label58.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label58.Location = New System.Drawing.Point(440, 477)
                Label58.Name = "Label58"
                Label58.Size = New System.Drawing.Size(160, 23)
                Label58.TabIndex = 205
                Label58.Text = "In the post. distribution, in the range of"
                Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
                Label59.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label59.Location = New System.Drawing.Point(440, 445)
                Label59.Name = "Label59"
                Label59.Size = New System.Drawing.Size(160, 23)
                Label59.TabIndex = 204
                Label59.Text = "In the prior distribution, in the range of"
                Label49.Text = "Upper limit"
                Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label60.Text = "μo of prior distribution"
                Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label61.Text = "Mean of observed values：x"
                Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label62.Text = "Scale of prior distribution：λo"
                Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label63.Text = "DOF of prior distribution：νo"
                Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label64.Text = "Sum of (observed value - observed mean)^2 ： S^2"
                Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label65.Text = "Observed sample size：ｎ"
                Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Button5.Location = New System.Drawing.Point(0, 118)
                Button5.Name = "Button5"
                Button5.Size = New System.Drawing.Size(104, 23)
                Button5.TabIndex = 261
                Button5.Text = "Refresh"
                Label33.Text = "Move the average range ←→"
                Label72.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label72.Location = New System.Drawing.Point(144, 64)
                Label72.Name = "Label72"
                Label72.Size = New System.Drawing.Size(296, 80)
                Label72.TabIndex = 302
                Label72.Text = "Prior information on mean and variance is obtained as a natural conjugate prior " & _
                    "distribution, N(μo, σo^2)・X^(-2)(νo,λo).　σo^2 ×νo = so^2　=λo　,　νo = ｎo - 1"
                Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label57.Text = "prior sum of squared deviations：ｓo^ 2"
                Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label74.Text = "Prior sample size：ｎo"
                ButtonPO.Text = "Print"
                ' Label75 moves to x = 140 here and back to x = 107 in the Japanese branch.
                Label75.Location = New System.Drawing.Point(140, 328)
                Label75.Name = "Label75"
                Label75.Size = New System.Drawing.Size(16, 6)
                Label75.TabIndex = 323
                Label75.Text = "―"
                Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
                Label76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label76.Location = New System.Drawing.Point(12, 392)
                Label76.Name = "Label76"
                Label76.Size = New System.Drawing.Size(156, 16)
                Label76.TabIndex = 325
                Label76.Text = "=観測値の標本不偏分散×(n-1)"
                Label76.Visible = False
                Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                Label77.Location = New System.Drawing.Point(32, 264)
                Label77.Name = "Label77"
                Label77.Size = New System.Drawing.Size(128, 11)
                Label77.TabIndex = 326
                Label77.Text = "事前情報の標本不偏分散"
                Label77.Visible = False
                ' Hides the same 24 labels that the Japanese branch shows.
                Label9.Visible = False
                Label10.Visible = False
                Label11.Visible = False
                Label12.Visible = False
                Label13.Visible = False
                Label14.Visible = False
                Label18.Visible = False
                Label27.Visible = False
                Label34.Visible = False
                Label35.Visible = False
                Label45.Visible = False
                Label47.Visible = False
                Label50.Visible = False
                Label51.Visible = False
                Label52.Visible = False
                Label54.Visible = False
                Label56.Visible = False
                Label66.Visible = False
                Label67.Visible = False
                Label68.Visible = False
                Label69.Visible = False
                Label70.Visible = False
                Label71.Visible = False
                Label73.Visible = False
                Me.Text = "Inference of σ^2 with unknown μ and σ^2  (μ: mean, σ ^ 2: variance )"
                ' Resets count so the next click takes the Japanese branch.
                count = 0
            Else
                count = 0
            End If
        End If
    End Sub

End Class
