' Interactive form that works on three groups. From each group's sum of squares and count, and in
' the second mode also a prior count, prior sum of squares and prior mean, it shows per-group and
' pooled variances and a statistic D that compares them. Each ValueChanged and CheckedChanged
' handler calls Refresh, so the Paint handler recomputes every label, redraws the curve
' ½·e^(−x/2), and sums it up to the TrackBarJogen threshold to fill LabelPost. The scale factor sc
' is derived from yokoScaleBar in three places that must agree, and paired count spinners are
' clamped so each group's two counts sum to at most 20. Buttons open the manual, a version dialog
' and a notes box, reset the defaults and close the form, and PrintForm captures the form as a
' bitmap for printing.
Option Explicit On
Imports System.IO


Partial Public Class Form12
    Inherits Form

    ''' <summary>
    ''' Characters typed on the form, appended in order by the KeyPress handler.
    ''' </summary>
    Private x As String = ""
    ''' <summary>
    ''' Pixel x of the curve's left end; 原点 / 500 also gives maxY1 its starting value of 1 at each
    ''' paint.
    ''' </summary>
    Private 原点 As Integer = 500
    ''' <summary>
    ''' Pixel offset added to every scaled curve height, so a height of zero maps to 50 before the
    ''' vertical flip.
    ''' </summary>
    Private 下限 As Integer = 50
    ''' <summary>
    ''' Height the curve is flipped against: y becomes 天井 − y, because screen y grows downward while
    ''' the curve should rise.
    ''' </summary>
    Private 天井 As Integer = 350
    ''' <summary>
    ''' Peak value of the curve, the ½ in ½·e^(−x/2); it is yY1 at the first point and, in the first
    ''' mode, the vertical maximum maxY.
    ''' </summary>
    Private 実線限界 As Double = 0.5
    Private confir As Integer = 0

    ''' <summary>
    ''' KeyPreview lets the form's KeyPress handler see keys typed while a child control has focus.
    ''' </summary>
    Private Sub Form12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        KeyPreview = True


    End Sub

    Private Sub Form12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        x = x & e.KeyChar
        If x.Length >= (5) Then
            x = x
        End If
        If x.Length = 5 And String.Compare(x, "guest") = 0 Then

        End If

    End Sub

    ''' <summary>
    ''' The value-change handlers only call Refresh, so this handler recomputes the whole display
    ''' from the control values each time. Order matters: bar ranges come first, then the means read
    ''' from those bars, then sc, then the statistics for the selected mode, and finally the curve,
    ''' the integral and the drawing.
    ''' </summary>
    Private Sub 周辺事後分散推測_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint


        ' Shifts the range of all six mean bars by HScrollBar2 × 10. Bar units are tenths, so
        ' HScrollBar2 = 5 gives −950..1050, shown as −95.0..105.0.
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
        ' g draws the curve; g, b and pn are created for each paint and disposed at the end.
        Dim g As Graphics = Me.CreateGraphics()
        Dim b As Graphics = Me.CreateGraphics()
        Dim pn As New Pen(Color.Red, 2)


        Labelheihouwa.Text = heihouwaBar.Value


        Labelheihouwa2.Text = heihouwaBar2.Value

        Labelheihouwa3.Text = heihouwaBar3.Value

        ' Prior degrees of freedom: the prior counts summed, less one per group, e.g. 2 + 2 + 2 −
        ' 3 = 3.
        maejiyuDo = CType(NumericUpDown01.Value + NumericUpDown02.Value + NumericUpDown03.Value - 3, Int64)

        shakudo = maebunsanBar.Value + maebunsanBar2.Value + maebunsanBar3.Value


        ' Bars store means in tenths: a value of 125 is the mean 12.5.
        preheikin = maeHeikinBar.Value / 10
        preheikin2 = maeHeikinBar2.Value / 10
        preheikin3 = maeHeikinBar3.Value / 10
        kansokuheikin = kansokuheikinBar.Value / 10
        kansokuheikin2 = kansokuheikinBar2.Value / 10
        kansokuheikin3 = kansokuheikinBar3.Value / 10

        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10


        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10


        Labelkansokuheikin3.Text = kansokuheikinBar3.Value / 10

        ' Horizontal step per curve point: 0, 1 and 2 map to 0.004, 0.02 and 0.04, and any other
        ' value leaves sc as it was. The yokoScaleBar and TrackBarJogen handlers repeat this
        ' mapping, so all three must be kept in step.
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

        ' Axis labels for the right end and the midpoint of the 250 points; sc = 0.02 gives 5 and
        ' 2.5.
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125

        ' First mode uses observed data only; prior labels are masked with *** and the LabelKie
        ' labels are hidden.
        If RadioButton1.Checked = True Then

            ' Pooled degrees of freedom N − 3 for three groups; counts 2, 2, 2 give 3.
            jiyuDo = CType(NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3, Int64)

            hehoWa = heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value


            LabelmaeHeikin.Text = "***"
            LabelmaeHeikin2.Text = "***"
            LabelmaeHeikin3.Text = "***"
            Labelmaeheihouwa.Text = "***"
            Labelmaeheihouwa2.Text = "***"
            Labelmaeheihouwa3.Text = "***"
            LabelKie1.Visible = False
            LabelKie2.Visible = False
            LabelKie3.Visible = False
            LabelKie4.Visible = False
            LabelKie5.Visible = False
            LabelKie6.Visible = False
            LabelKie7.Visible = False
            LabelKie8.Visible = False
            LabelKie9.Visible = False
            LabelKie10.Visible = False
            LabelKie11.Visible = False
            LabelKie12.Visible = False
            LabelKie13.Visible = False
            LabelKie14.Visible = False
            LabelKie15.Visible = False
            LabelKie16.Visible = False
            LabelKie17.Visible = False
            LabelKie18.Visible = False
            LabelKie19.Visible = False
            Labelnyu1.Text = NumericUpDown1.Value - 1
            Labelnyu2.Text = NumericUpDown2.Value - 1
            Labelnyu3.Text = NumericUpDown3.Value - 1
            Labelnyu11.Text = NumericUpDown1.Value - 1
            Labelnyu12.Text = NumericUpDown2.Value - 1
            Labelnyu13.Text = NumericUpDown3.Value - 1
            Labelnyunyu.Text = NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3
            ' Group variance is SSᵢ / (nᵢ − 1); the pooled variance on the next lines is ΣSS / (N
            ' − 3), shown in three labels.
            Labelbunsan1.Text = Math.Round((heihouwaBar.Value / (NumericUpDown1.Value - 1)), 2)
            Labelbunsan2.Text = Math.Round((heihouwaBar2.Value / (NumericUpDown2.Value - 1)), 2)
            Labelbunsan3.Text = Math.Round((heihouwaBar3.Value / (NumericUpDown3.Value - 1)), 2)
            LabelLelele1.Text = Math.Round((heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value) / (NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3), 2)
            LabelLelele2.Text = Math.Round((heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value) / (NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3), 2)
            LabelLelele3.Text = Math.Round((heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value) / (NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3), 2)
            ' D is built from three parts: PPPPPPPP1 = Σ(nᵢ−1)·ln sᵢ², PPPPPPPP2 = ln of the
            ' pooled variance, and PPPPPPPP3 = 1 + (1/6)(Σ1/(nᵢ−1) − 1/(N−3)), which serves as the
            ' divisor.
            PPPPPPPP1 = (NumericUpDown1.Value - 1) * Math.Log(heihouwaBar.Value / (NumericUpDown1.Value - 1)) + (NumericUpDown2.Value - 1) * Math.Log(heihouwaBar2.Value / (NumericUpDown2.Value - 1)) + (NumericUpDown3.Value - 1) * Math.Log(heihouwaBar3.Value / (NumericUpDown3.Value - 1))
            PPPPPPPP2 = Math.Log(1 / (NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3) * (heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value))
            PPPPPPPP3 = 1 + (1 / 6) * ((1 / (NumericUpDown1.Value - 1) + 1 / (NumericUpDown2.Value - 1) + 1 / (NumericUpDown3.Value - 1)) - 1 / (NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3))
            ' D = (Σ(nᵢ−1)·ln s_p² − Σ(nᵢ−1)·ln sᵢ²) / PPPPPPPP3, rounded to 2 places. With the
            ' reset values (SS 10 and n 2 in each group) every variance is 10, so D = 0, while
            ' PPPPPPPP3 = 1 + (1/6)(3 − 1/3) ≈ 1.444.
            DLabel.Text = Math.Round((-1 * PPPPPPPP1 + (NumericUpDown1.Value - 1) * PPPPPPPP2 + (NumericUpDown2.Value - 1) * PPPPPPPP2 + (NumericUpDown3.Value - 1) * PPPPPPPP2) / PPPPPPPP3, 2)

        End If

        ' Second mode combines each group's prior count n₀, prior sum of squares and prior mean
        ' with the observed values before forming the same statistic.
        If RadioButton2.Checked = True Then


            ' jiyuDo = N + (Σn₀ − 3), reusing maejiyuDo from above.
            jiyuDo = CType(NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value + maejiyuDo, Int64)

            ' Combined sum of squares = observed SS + prior SS + Σ n₀·n/(n₀+n)·(observed mean −
            ' prior mean)². With n₀ = n = 2 and means of 1.0 and 0.0, that group adds 2·2/4·1 = 1.
            hehoWa = 1 * heihouwaBar.Value + 1 * heihouwaBar2.Value + 1 * heihouwaBar3.Value + 1 * shakudo + NumericUpDown01.Value * NumericUpDown1.Value * (kansokuheikin - preheikin) * (kansokuheikin - preheikin) / (NumericUpDown01.Value + NumericUpDown1.Value) + NumericUpDown02.Value * NumericUpDown2.Value * (kansokuheikin2 - preheikin2) * (kansokuheikin2 - preheikin2) / (NumericUpDown02.Value + NumericUpDown2.Value) + NumericUpDown03.Value * NumericUpDown3.Value * (kansokuheikin3 - preheikin3) * (kansokuheikin3 - preheikin3) / (NumericUpDown03.Value + NumericUpDown3.Value)

            Labelmaeheihouwa.Text = maebunsanBar.Value


            Labelmaeheihouwa2.Text = maebunsanBar2.Value


            Labelmaeheihouwa3.Text = maebunsanBar3.Value

            LabelmaeHeikin.Text = maeHeikinBar.Value / 10


            LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10


            LabelmaeHeikin3.Text = maeHeikinBar3.Value / 10

            LabelKie1.Visible = True
            LabelKie2.Visible = True
            LabelKie3.Visible = True
            LabelKie4.Visible = True
            LabelKie5.Visible = True
            LabelKie6.Visible = True
            LabelKie7.Visible = True
            LabelKie8.Visible = True
            LabelKie9.Visible = True
            LabelKie10.Visible = True
            LabelKie11.Visible = True
            LabelKie12.Visible = True
            LabelKie13.Visible = True
            LabelKie14.Visible = True
            LabelKie15.Visible = True
            LabelKie16.Visible = True
            LabelKie17.Visible = True
            LabelKie18.Visible = True
            LabelKie19.Visible = True

            ' Per-group degrees of freedom now include the prior count: (n − 1) + n₀.
            Labelnyu1.Text = (NumericUpDown1.Value - 1) + (NumericUpDown01.Value)
            Labelnyu2.Text = (NumericUpDown2.Value - 1) + (NumericUpDown02.Value)
            Labelnyu3.Text = (NumericUpDown3.Value - 1) + (NumericUpDown03.Value)
            Labelnyu11.Text = (NumericUpDown1.Value - 1) + (NumericUpDown01.Value)
            Labelnyu12.Text = (NumericUpDown2.Value - 1) + (NumericUpDown02.Value)
            Labelnyu13.Text = (NumericUpDown3.Value - 1) + (NumericUpDown03.Value)
            Labelnyunyu.Text = (NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3 + NumericUpDown01.Value + NumericUpDown02.Value + NumericUpDown03.Value)

            ' kii1..kii3 are the per-group degrees of freedom and kii4 the total; they divide the
            ' variances and weight the log terms below.
            Dim kii1 As Integer = NumericUpDown1.Value - 1 + NumericUpDown01.Value
            Dim kii2 As Integer = NumericUpDown2.Value - 1 + NumericUpDown02.Value
            Dim kii3 As Integer = NumericUpDown3.Value - 1 + NumericUpDown03.Value
            Dim kii4 As Integer = NumericUpDown01.Value + NumericUpDown02.Value + NumericUpDown03.Value + NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3

            ' Per-group combined sum of squares, the same term as in hehoWa but kept separate for
            ' each group. With prior SS 10, SS 10, n₀ = n = 2 and means 0.0 and 1.0, this gives 20
            ' + 1 = 21, and with kii1 = 3 the variance is 7.
            Dim heihouwa1 As Double = (maebunsanBar.Value + heihouwaBar.Value) + (NumericUpDown01.Value * NumericUpDown1.Value) / (NumericUpDown01.Value + NumericUpDown1.Value) * (maeHeikinBar.Value / 10 - kansokuheikinBar.Value / 10) * (maeHeikinBar.Value / 10 - kansokuheikinBar.Value / 10)
            Dim heihouwa2 As Double = (maebunsanBar2.Value + heihouwaBar2.Value) + (NumericUpDown02.Value * NumericUpDown2.Value) / (NumericUpDown02.Value + NumericUpDown2.Value) * (maeHeikinBar2.Value / 10 - kansokuheikinBar2.Value / 10) * (maeHeikinBar2.Value / 10 - kansokuheikinBar2.Value / 10)
            Dim heihouwa3 As Double = (maebunsanBar3.Value + heihouwaBar3.Value) + (NumericUpDown03.Value * NumericUpDown3.Value) / (NumericUpDown03.Value + NumericUpDown3.Value) * (maeHeikinBar3.Value / 10 - kansokuheikinBar3.Value / 10) * (maeHeikinBar3.Value / 10 - kansokuheikinBar3.Value / 10)

            Labelbunsan1.Text = Math.Round(heihouwa1 / kii1, 2)
            Labelbunsan2.Text = Math.Round(heihouwa2 / kii2, 2)
            Labelbunsan3.Text = Math.Round(heihouwa3 / kii3, 2)
            LabelLelele1.Text = Math.Round((heihouwa1 + heihouwa2 + heihouwa3) / kii4, 2)
            LabelLelele2.Text = Math.Round((heihouwa1 + heihouwa2 + heihouwa3) / kii4, 2)
            LabelLelele3.Text = Math.Round((heihouwa1 + heihouwa2 + heihouwa3) / kii4, 2)

            ' Natural logs of each combined variance; PPPPPPPP2 and PPPPPPPP3 reuse the first
            ' mode's formulas with kii in place of n − 1.
            Dim PPPP1 As Double = Math.Log(heihouwa1 / kii1)
            Dim PPPP2 As Double = Math.Log(heihouwa2 / kii2)
            Dim PPPP3 As Double = Math.Log(heihouwa3 / kii3)
            PPPPPPPP2 = Math.Log(1 / kii4 * (heihouwa1 + heihouwa2 + heihouwa3))
            PPPPPPPP3 = 1 + (1 / 6) * (1 / kii1 + 1 / kii2 + 1 / kii3 - 1 / kii4)
            ' Same form as the first mode's D, since Σkii = kii4, but it is shown to 4 places
            ' instead of 2.
            Dim DLabel2 As Double = -1 * (kii1 * (PPPP1 - PPPPPPPP2) + kii2 * (PPPP2 - PPPPPPPP2) + kii3 * (PPPP3 - PPPPPPPP2)) / PPPPPPPP3
            DLabel.Text = Math.Round(DLabel2, 4)

        End If

        ' Curve sampling: point i sits at pixel x = 2i + 498 (i = 1 gives 500, i = 250 gives 998)
        ' and has height ½·e^(−sc·i/2). That is the chi-square density with 2 degrees of freedom,
        ' evaluated at x = sc·i.
        maxY1 = 原点 / 500
        maxY2 = 原点 / 500
        For i = 1 To 250
            yY1(1) = 実線限界

            X1(i) = i + 原点 + i - 2
            yY1(i) = 実線限界 * Math.Exp(-0.5 * (sc * i))

            maxY1 = 実線限界

            If CType(hehoWa / (jiyuDo + 2) / sc, Int32) = confir Then

                yY1(1) = maxY1
            End If
            If RadioButton1.Checked = True Then
                maxY2 = 1
            End If
        Next
        yY1(1) = 実線限界
        ' maxY is set only in the first mode, to ½, so the peak maps to 250 pixels above the
        ' baseline; in the second mode it keeps its previous value.
        If RadioButton1.Checked = True Then
            maxY = maxY1
        End If

        ' Unflipped pixel heights: yY1 = 0.5 with maxY = 0.5 gives 0.5/0.5·250 + 50 = 300.
        For i = 0 To 250
            X1(0) = 原点
            Y1(i) = yY1(i) / maxY * 250 + 下限
        Next

        ' Sums the curve heights above the baseline from point 0 to the threshold point, and lll2
        ' feeds LabelPost. Y2 still holds values from the previous paint here, because it is
        ' rebuilt only further down.
        Dim lll As Double = 0
        Dim lll2 As Double = 0
        For N As Integer = 0 To TrackBarJogen.Value

            lll = lll + Y2(N) - 下限
            lll2 = lll2 + Y1(N) - 下限
        Next


        ' Undoes the pixel mapping: (Y − 50)/250·maxY gives back yY1, and multiplying by sc turns
        ' each point into a rectangle of width sc. The sum therefore approximates the integral up
        ' to TrackBarJogen × sc. A point at 300 pixels with sc = 0.02 adds 250/250·0.5·0.02 =
        ' 0.01. Then 0.009 is added and the result is capped at 1.
        lll = lll / 250 * maxY * sc + 0.009
        lll2 = lll2 / 250 * maxY * sc + 0.009
        If lll >= 1 Then

            lll = 1

        End If
        If lll2 >= 1 Then

            lll2 = 1

        End If
        LabelPost.Text = Math.Round(lll2, 4)

        ' A threshold of 0 still sums point 0 and adds 0.009, so the label is forced to 0 here.
        If TrackBarJogen.Value = 0 Then

            LabelPost.Text = 0

        End If

        ' Flips to screen coordinates with 天井 − y, so 300 becomes 50 and 50 becomes 300. The first
        ' point is then pinned to 下限, and each point is marked with a zero-length line.
        For i = 0 To 250
            X1(0) = 原点
            Y2(i) = yY2(i) / maxY * 250 + 下限
            Y2(i) = 天井 - Y2(i)
            Y1(i) = yY1(i) / maxY * 250 + 下限
            Y1(i) = 天井 - Y1(i)
            Y1(0) = 下限
            g.DrawLine(pn, X1(i), Y1(i), X1(i), Y1(i))
        Next
        ' Joins the 251 points with 250 segments; X1(0) and X1(1) both equal 500.
        For i = 0 To 249

            g.DrawLine(pn, X1(i), Y1(i), X1(i + 1), Y1(i + 1))

        Next
        ' Releases the pen and both Graphics objects created at the start of this paint.
        pn.Dispose()
        b.Dispose()
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Refresh repaints immediately, so every value change reruns the whole Paint computation.
    ''' </summary>
    Private Sub heihouwaBar_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar.ValueChanged
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Refresh runs before the clamp, so changing NumericUpDown01 raises its own handler and a
    ''' second repaint. The clamp keeps n + n₀ at most 20: n = 15 with n₀ = 7 sets n₀ to 5. When the
    ''' sum is exactly 20, the assigned value equals the current one.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown01.Value >= 20 Then

            NumericUpDown01.Value = 20 - NumericUpDown1.Value

        End If


    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub NumericUpDown11_ValueChanged(sender As Object, e As EventArgs)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Has no Handles clause either; it repaints only when attached with AddHandler.
    ''' </summary>
    Private Sub maeshakuBar_ValueChanged(sender As Object, e As EventArgs)
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Refresh runs before sc is updated here, but Paint derives sc from yokoScaleBar itself. The
    ''' two labels then show the threshold in x units, e.g. 100 × 0.02 = 2.
    ''' </summary>
    Private Sub yokoScaleBar_ValueChanged(sender As Object, e As EventArgs) Handles yokoScaleBar.ValueChanged
        Me.Refresh()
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

        LabelJogen.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
    End Sub

    Private Sub Form12_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click


        ' The manual is looked up in the executable's folder.
        If File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")

            Return
        End If
        ' Process.Start opens the manual with whatever program the system associates with its file
        ' type.
        System.Diagnostics.Process.Start(ManualPath)


    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' ShowDialog blocks this form until versionD is closed.
    ''' </summary>
    Private Sub ButtonVer_Click_1(sender As Object, e As EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()

    End Sub




    ''' <summary>
    ''' Warns that the curve's vertical axis is scaled to fit, that results are rounded, that the
    ''' probability comes from a Newton–Cotes integration of the density and may differ greatly for
    ''' some curve shapes, and that the screen may flicker.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub


    ''' <summary>
    ''' PanelJogen marks the threshold at x = 500 + 2·value, matching the curve's 2i + 498 spacing:
    ''' value 100 places it at 700, beside point 100 at 698.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New Point(500 + TrackBarJogen.Value * 2, 50)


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

        LabelJogen.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
    End Sub

    Private Sub maeHeikinBar_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub kansokuheikinBar_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar.ValueChanged

        Me.Refresh()


    End Sub

    Private Sub maeHeikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar2.ValueChanged
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Mirror of NumericUpDown1's clamp, but it reduces the observed count: n₀ = 12 with n = 10
    ''' sets n to 8.
    ''' </summary>
    Private Sub NumericUpDown01_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown01.ValueChanged
        Me.Refresh()
        If NumericUpDown1.Value + NumericUpDown01.Value >= 20 Then

            NumericUpDown1.Value = 20 - NumericUpDown01.Value

        End If
    End Sub

    ''' <summary>
    ''' Same clamp for group 2, adjusting the observed count when the prior count changes.
    ''' </summary>
    Private Sub NumericUpDown02_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown02.ValueChanged
        Me.Refresh()
        If NumericUpDown2.Value + NumericUpDown02.Value >= 20 Then

            NumericUpDown2.Value = 20 - NumericUpDown02.Value

        End If
    End Sub

    ''' <summary>
    ''' Same clamp for group 2, adjusting the prior count when the observed count changes.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        Me.Refresh()
        If NumericUpDown2.Value + NumericUpDown02.Value >= 20 Then

            NumericUpDown02.Value = 20 - NumericUpDown2.Value

        End If
    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar2.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub kansokuheikinBar3_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar3.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub maeHeikinBar3_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar3.ValueChanged
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Same clamp for group 3, adjusting the prior count.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown3.ValueChanged
        Me.Refresh()
        If NumericUpDown03.Value + NumericUpDown3.Value >= 20 Then
            NumericUpDown03.Value = 20 - NumericUpDown3.Value
        End If
    End Sub

    Private Sub heihouwaBar3_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar3.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub NumericUpDown03_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown03.ValueChanged
        Me.Refresh()


        ' Same clamp for group 3, adjusting the observed count.
        If NumericUpDown3.Value + NumericUpDown03.Value >= 20 Then

            NumericUpDown3.Value = 20 - NumericUpDown03.Value

        End If

    End Sub

    Private Sub heihouwaBar2_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar2.ValueChanged
        Me.Refresh()
    End Sub


    Private Sub maebunsanBar2_ValueChanged(sender As Object, e As EventArgs) Handles maebunsanBar2.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub maebunsanBar_ValueChanged(sender As Object, e As EventArgs) Handles maebunsanBar.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub maebunsanBar3_ValueChanged(sender As Object, e As EventArgs) Handles maebunsanBar3.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub Labelbunsan3_Click(sender As Object, e As EventArgs) Handles Labelbunsan3.Click

    End Sub

    ''' <summary>
    ''' Repaints so Paint takes the branch of the newly selected mode.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub HScrollBar2_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar2.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Restores the defaults; each assignment that changes a value raises its handler and a
    ''' repaint. HScrollBar2 is reset first so the repaint restores the mean bars' range to
    ''' −1000..1000 before they are set to 0. Prior counts are set before observed ones, and every
    ''' pair sums to 4, so no clamp fires. The resulting values give D = 0.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        HScrollBar2.Value = 0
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
        NumericUpDown01.Value = 2
        NumericUpDown02.Value = 2
        NumericUpDown03.Value = 2
        NumericUpDown1.Value = 2
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 2
        TrackBarJogen.Value = 0
        yokoScaleBar.Value = 1
        Labelheihouwa.Text = 10
        Labelheihouwa2.Text = 10
        Labelheihouwa3.Text = 10
        LabelJogen.Text = 0
        LabelPost.Text = 0
        Label203.Text = 0

    End Sub

    '印刷するここから
    Public Sub PrintForm(ByVal frm As Form)
        'コントロールのイメージを取得する
        memoryImage = CaptureControl(frm)
        '印刷を行う
        Dim pd As New System.Drawing.Printing.PrintDocument()
        ' The form is captured before the print dialog opens, so it is printed as it looked when
        ' PrintForm was called. pd.Print runs inside the Try, so memoryImage is disposed only
        ' afterwards, and it is also disposed when the dialog is cancelled.
        AddHandler pd.PrintPage, _
            AddressOf PrintDocument1_PrintPage
        Dim dlg As New PrintDialog()

        dlg.Document = pd
        Try
            If dlg.ShowDialog() = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            memoryImage.Dispose()
            pd.Dispose()
            dlg.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the pixels currently shown in the control's client area into a new bitmap of the same
    ''' size, using GDI BitBlt with SRCCOPY. The bitmap takes its resolution from the control's
    ''' Graphics, and the caller owns the returned bitmap.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        Dim srcG As Graphics = ctrl.CreateGraphics()
        Dim bmp As Bitmap = New Bitmap(ctrl.ClientRectangle.Width,
            ctrl.ClientRectangle.Height, srcG)
        Dim dstG As Graphics = Graphics.FromImage(bmp)
        ' A Graphics can't be used while its HDC is held, so both HDCs are released before the
        ' Graphics objects are disposed.
        Dim hdcSrc As IntPtr = srcG.GetHdc()
        Dim hdcDst As IntPtr = dstG.GetHdc()

        BitBlt(hdcDst, 0, 0, bmp.Width, bmp.Height,
            hdcSrc, 0, 0, SRCCOPY)
        srcG.ReleaseHdc(hdcSrc)
        dstG.ReleaseHdc(hdcDst)
        dstG.Dispose()
        srcG.Dispose()

        Return bmp

    End Function
    '印刷終わり

End Class
