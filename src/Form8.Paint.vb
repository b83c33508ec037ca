Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    'ガンマ関数の配列
    Dim gmA As Decimal() = New Decimal(57) _
        {1D, 1.772453851D, 1D, 0.886226925D, 1D, 1.329340388D, 2D, 3.32335097D,
            6D, 11.63172839D, 24D, 52.34277778D, 120D, 287.8852778D,
            720D, 1871.254305D, 5040D, 14034.40729D,
            40320D, 119292.462D, 362880D, 1133278.389D,
            3628800D, 11899423.08D, 39916800D,
            136843365.4D, 479001600D, 1710542068D,
            6227020800D, 23092317917D, 87178291200D, 334838609800D,
            1307674368000D, 5189998452000D,
            20922789888000D, 85634974460000D,
            355687428000000D, 1498612053000000D,
            6402373704000000D, 27724322980000000D,
            121645100400000000D, 540624298100000000D,
            2432902007700000000D, 11082798110000000000D,
            51090942160000000000D, 238280159400000000000D,
            1124000728000000000000D, 5361303586000000000000D,
            25852016730000000000000D, 125990634300000000000000D,
            620448401600000000000000D, 3086770540000000000000000D,
            15511210040000000000000000D, 78712648770000000000000000D,
            403291461050000000000000000D, 2085885192000000000000000000D,
            10888869450000000000000000000D, 57361842790000000000000000000D}
    '計算用配列
    Dim X1(250) As Integer
    ''' <summary>
    ''' VB takes the upper bound, not the count, so each of these arrays has 251 slots, indexed 0 to
    ''' 250. Decimal arithmetic throws OverflowException when a result passes about 7.9E+28. The
    ''' last gamma entries are already near that limit, so multiplying them can throw instead of
    ''' losing precision.
    ''' </summary>
    Dim yY1(250) As Decimal
    Dim yY11(250) As Decimal
    Dim yY12(250) As Decimal
    Dim Y1(250) As Integer
    ''' <summary>
    ''' Unlike the Decimal arrays, Double arithmetic does not throw when it overflows. A result that
    ''' is too large becomes Infinity, and a zero divided by zero becomes NaN.
    ''' </summary>
    Dim yY2(250) As Double
    Dim Y2(250) As Integer

    'テスト
    Dim count As Integer = 1

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so
    ''' nothing in the constructor may use a control before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the form has no designer-managed components. It is released
        ' only on an explicit Dispose, not when this runs from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last, so the form's window and child controls are released after the
        ' components that may still refer to them.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'FormのKeyPressイベントを捕捉する
        Me.KeyPreview = True
    End Sub

    Private Sub Form8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Static keydown As String
        keydown = keydown & e.KeyChar
        If keydown.Length >= 5 Then keydown = keydown
        If keydown.Length = 5 And String.Compare(keydown, "syvovio") = 0 Then
        End If
    End Sub

    'F分布 F(m, n) の確率密度。gmA(k) = Γ(k/2) なので m + n は 57 まで
    Private Function Fmitsudo(ByVal x As Double, ByVal m As Long, ByVal n As Long) As Double
        Return CDbl(gmA(m + n) / gmA(m) / gmA(n)) * (m / n) ^ (m / 2) _
            * x ^ (m / 2 - 1) * (1 + m * x / n) ^ (-1 * (m + n) / 2)
    End Function

    Private Sub 分散比推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As System.Drawing.Graphics = Me.CreateGraphics
        Dim HP As New Pen(Drawing.Color.Blue, 2)

        Dim G2 As System.Drawing.Graphics = Me.CreateGraphics
        Dim HP2 As New Pen(Drawing.Color.Red, 2)

        Label19.Text = heihouwaBar.Value
        Label61.Text = heihouwaBar2.Value
        Label17.Text = maeshakuBar.Value
        Label68.Text = maeshakuBar2.Value

        maejiyuDo1 = NumericUpDown1.Value
        maejiyuDo2 = NumericUpDown4.Value
        shakudo = maeshakuBar.Value
        shakudo2 = maeshakuBar2.Value
        sampleSu = NumericUpDown2.Value
        sampleSu2 = NumericUpDown3.Value

        sci = yokoScaleBar.Value
        ' Positions 0 to 6 give axis ends 1, 5, 10, 20, 50, 100 and 500 (Label37 to Label32).
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2.0
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125

        ' No prior: ν1 = n1 - 1, λ1 = S1², and the same for ②. The prior curve is flattened.
        If RadioButton1.Checked = True Then
            jiyuDo1 = sampleSu - 1
            jiyuDo2 = sampleSu2 - 1
            hehoWa = heihouwaBar.Value
            hehoWa2 = heihouwaBar2.Value
            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            Label17.Text = "***"
            Label68.Text = "***"
            HP.Width = 0
        End If
        ' Conjugate prior, as the formula block: ν1 = n1 - 1 + νo1, λ1 = S1² + λo1, and the same
        ' for ②.
        If RadioButton2.Checked = True Then
            jiyuDo1 = sampleSu - 1 + maejiyuDo1
            jiyuDo2 = sampleSu2 - 1 + maejiyuDo2
            hehoWa = heihouwaBar.Value + shakudo
            hehoWa2 = heihouwaBar2.Value + shakudo2
            LabelMaeJiyudo.Text = maejiyuDo1
            LabelMaeshaku.Text = maejiyuDo2
        End If
        ' (σ2²・λ1・ν2)/(σ1²・λ2・ν1) follows F(ν1, ν2), and the prior ratio F(νo1, νo2).
        LabelJigojiyudo.Text = jiyuDo1
        LabelJigoshaku.Text = jiyuDo2

        ' Peaks at the modes ((m - 2)/m)・(n/(n + 2)); every m here is at least 3.
        modeY2 = ((maejiyuDo1 - 2) / maejiyuDo1) * (maejiyuDo2 / (maejiyuDo2 + 2))
        modeY1 = ((jiyuDo1 - 2) / jiyuDo1) * (jiyuDo2 / (jiyuDo2 + 2))
        maxY2 = Fmitsudo(modeY2, maejiyuDo1, maejiyuDo2)
        maxY1 = Fmitsudo(modeY1, jiyuDo1, jiyuDo2)

        For i = 1 To 250
            ' Step i is x = 450 + 2i on screen and the F value sc・i.
            X1(i) = (1 * i * 2) + 450
            yY2(i) = Fmitsudo(sc * i, maejiyuDo1, maejiyuDo2)
            yY1(i) = Fmitsudo(sc * i, jiyuDo1, jiyuDo2)

            ' A mode less than half a step from 0 lifts the first point to the peak.
            If CInt(modeY1 / sc) = 0 Then
                yY1(1) = maxY1
            End If
            If CInt(modeY2 / sc) = 0 Then
                yY2(1) = maxY2
            End If

            If RadioButton1.Checked = True Then
                yY2(1) = 0
                yY2(i) = 0
                maxY2 = 1
            End If
        Next i

        If maxY2 < maxY1 Then maxY = maxY1
        If maxY2 >= maxY1 Then maxY = maxY2
        If RadioButton1.Checked = True Then maxY = maxY1

        For i = 0 To 250
            X1(0) = 450
            Y2(i) = CInt((yY2(i) / maxY) * 250) + 50
            Y1(i) = CInt((yY1(i) / maxY) * 250) + 50
        Next i

        If Y1(80) <= 50 And Y1(170) <= 50 Then ChuiLabel.Visible = True
        If Y1(80) > 50 And Y1(170) > 50 Then ChuiLabel.Visible = False

        ' Rectangle sums of the pixel heights from 0 to the bound: es the prior, e0 the
        ' posterior, turned back into area with maxY/250 and the step width sc.
        Dim e0 As Double = 0
        Dim es As Double = 0
        For d = 0 To TrackBarJogen.Value
            es = es + Y2(d) - 50
            e0 = e0 + Y1(d) - 50
        Next
        es = (es / 250) * maxY * sc
        e0 = (e0 / 250) * maxY * sc
        If es >= 1 Then es = 1
        If e0 >= 1 Then e0 = 1
        LabelPost.Text = Math.Round(e0, 4)
        probValue.Text = Math.Round(es, 4)

        ' The bound x on the F value as a bound on σ2²/σ1²: x・λ2・ν1/(λ1・ν2).
        maeFchi = TrackBarJogen.Value * sc * shakudo2 * maejiyuDo1 / (shakudo * maejiyuDo2)
        Fchi = TrackBarJogen.Value * sc * hehoWa2 * jiyuDo1 / (hehoWa * jiyuDo2)
        LabelmaeFchi.Text = Math.Round(maeFchi, 4)
        LabelFchi.Text = Math.Round(Fchi, 4)

        If RadioButton1.Checked = True Then
            probValue.Text = "***"
            LabelmaeFchi.Text = "***"
        End If

        'グラフを描画する
        For i = 0 To 250
            X1(0) = 450
            Y2(i) = CInt((yY2(i) / maxY) * 250) + 50
            Y2(i) = 350 - Y2(i)
            Y1(i) = CInt((yY1(i) / maxY) * 250) + 50
            Y1(i) = 350 - Y1(i)
            g.DrawLine(HP2, X1(i), Y1(i), X1(i), Y1(i))
            G2.DrawLine(HP, X1(i), Y2(i), X1(i), Y2(i))
        Next i

        For i = 0 To 249
            g.DrawLine(HP2, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            G2.DrawLine(HP, X1(i), Y2(i), X1(i + 1), Y2(i + 1))
        Next i
        HP.Dispose()
        HP2.Dispose()
        g.Dispose()
        G2.Dispose()

    End Sub

End Class
