' Handles Form11's events. Nearly every slider or count change calls Refresh, and the Paint
' handler then recomputes all shown values from the controls and redraws a curve. Three groups
' each have a sample count, a sum of squares, an observed mean and a comparison mean; with
' RadioButton2 checked, each group is also combined with a prior count, prior mean and prior sum
' of squares. From these, Paint derives a ratio statistic with 3 and (total count − 3) degrees of
' freedom, plots an F-shaped density with those degrees of freedom over 250 horizontal steps, and
' sums the plotted heights up to the TrackBarJogen marker as an area estimate. The horizontal
' scale sc comes from yokoScaleBar and is rebuilt wherever it is needed, and the count handlers
' cap each group's sample plus prior count.
Imports System.ComponentModel

Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    Private jiyuDo As Long
    ''' <summary>
    ''' jiyuDo1 and jiyuDo2 are the two degree-of-freedom parameters of the plotted curve. In both
    ''' modes Paint sets jiyuDo1 to 3 and jiyuDo2 to the total count minus 3, and the density and
    ''' mode formulas read them.
    ''' </summary>
    Private jiyuDo1 As Long
    Private jiyuDo2 As Long
    Private hehoWa As Double
    Private hehoWa2 As Double
    Private Fchi As Double
    Private maeFchi As Double

    Dim shakudo As Long
    Dim shakudo2 As Long
    Dim maejiyuDo As Long
    Dim maejiyuDo1 As Long
    Dim maejiyuDo2 As Long
    ''' <summary>
    ''' bunbo is the denominator scale of the statistic. In RadioButton1 mode it is the pooled sum
    ''' of squares divided by (total count − 3); in RadioButton2 mode it is the undivided combined
    ''' sum of squares, which is why that mode multiplies by jiyuDo2.
    ''' </summary>
    Dim bunbo As Double
    Dim FFFF As Double
    Dim i As Integer
    ''' <summary>
    ''' maxY1 holds the curve height at its mode; every plotted height is divided by it so that the
    ''' mode maps to 250 pixels.
    ''' </summary>
    Dim maxY1 As Decimal
    Dim modeY1 As Double
    Dim maxY As Double
    ''' <summary>
    ''' sc is the x-value per horizontal step: curve point i sits at x = sc*i, so the plot spans 0
    ''' to 250*sc. Paint and the yokoScaleBar and TrackBarJogen handlers each rebuild it from
    ''' yokoScaleBar.
    ''' </summary>
    Dim sc As Double
    Dim sci As Integer

    ''' <summary>
    ''' Each group's weighted mean of prior and sample; these are set only in RadioButton2 mode.
    ''' </summary>
    Dim gogoheikin As Double
    Dim gogoheikin2 As Double
    Dim gogoheikin3 As Double

    Friend WithEvents kansokuheikinBar3 As TrackBar
    Friend WithEvents Labelheihouwa3 As Label
    Friend WithEvents heihouwaBar3 As TrackBar
    Friend WithEvents NumericUpDown03 As NumericUpDown
    Friend WithEvents maeHeikinBar3 As TrackBar
    Friend WithEvents Labelkansokuheikin2 As Label
    Friend WithEvents kansokuheikinBar2 As TrackBar
    Friend WithEvents NumericUpDown02 As NumericUpDown
    Friend WithEvents Labelkansokuheikin As Label
    Friend WithEvents LabelmaeHeikin2 As Label
    Friend WithEvents LabelmaeHeikin As Label
    Friend WithEvents maeHeikinBar As TrackBar
    Friend WithEvents kansokuheikinBar As TrackBar
    Friend WithEvents NumericUpDown01 As NumericUpDown
    Friend WithEvents maeHeikinBar2 As TrackBar
    Friend WithEvents Label182 As Label
    Friend WithEvents Label189 As Label
    Friend WithEvents Label190 As Label
    Friend WithEvents Labelmaeheihouwa3 As Label
    Friend WithEvents maebunsanBar3 As TrackBar
    Friend WithEvents Labelmaeheihouwa2 As Label

    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' KeyPreview sends keystrokes to Form11_KeyPress even while a child control has focus.
        Me.KeyPreview = True
    End Sub

    Dim v As String
    Private Sub Form11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        v = v & e.KeyChar
        If Len(v) >= 5 Then
            v = v
        End If
        If Len(v) = 5 And String.Compare(v, "syvovio") = 0 Then

        End If
    End Sub

    ''' <summary>
    ''' Runs on every repaint, including each Refresh from the value handlers, so all labels and the
    ''' curve are rebuilt from the current control values rather than from earlier results.
    ''' </summary>
    Private Sub 周辺事後分散推測_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Every mean slider spans 2000 ticks, shifted by ten ticks per HScrollBar2 step. Values
        ' are shown divided by 10, so with HScrollBar2 at 5 the range is −950..1050 and the shown
        ' means run from −95.0 to 105.0.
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

        hikakuBar.Minimum = -1000 + HScrollBar2.Value * 10
        hikakuBar.Maximum = 1000 + HScrollBar2.Value * 10
        hikakuBar2.Minimum = -1000 + HScrollBar2.Value * 10
        hikakuBar2.Maximum = 1000 + HScrollBar2.Value * 10
        hikakuBar3.Minimum = -1000 + HScrollBar2.Value * 10
        hikakuBar3.Maximum = 1000 + HScrollBar2.Value * 10


        Dim myGraphics As Graphics = CreateGraphics()
        Dim myPen As New Pen(System.Drawing.Color.Blue, 0)
        CreateGraphics().Dispose()
        Dim redPen As Pen = New Pen(System.Drawing.Color.Red, 2)

        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        Labelkansokuheikin3.Text = kansokuheikinBar3.Value / 10
        Labelheihouwa.Text = heihouwaBar.Value
        Labelheihouwa2.Text = heihouwaBar2.Value
        Labelheihouwa3.Text = heihouwaBar3.Value
        Label190.Text = hikakuBar.Value / 10
        Label189.Text = hikakuBar2.Value / 10
        Label182.Text = hikakuBar3.Value / 10

        maejiyuDo1 = 3
        maejiyuDo2 = NumericUpDown01.Value + NumericUpDown02.Value + NumericUpDown03.Value - 3
        sci = yokoScaleBar.Value
        ' yokoScaleBar positions 0 to 5 map to sc = 0.004, 0.02, 0.04, 0.06, 0.08 and 0.1; any
        ' other position leaves sc at its previous value.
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
            sc = 0.06
        End If
        If sci = 4 Then
            sc = 0.08
        End If
        If sci = 5 Then
            sc = 0.1
        End If
        ' LabelSaidai shows the x-value at the right edge (step 250) and LabelHanbun the x-value
        ' at step 125; with sc = 0.04 these are 10 and 5.
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125
        If RadioButton1.Checked Then
            jiyuDo = NumericUpDown1.Value - 1
            jiyuDo1 = 3
            jiyuDo2 = NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3
            hehoWa = heihouwaBar.Value
            hehoWa2 = heihouwaBar2.Value
            LabelmaeHeikin.Text = "***"
            LabelmaeHeikin2.Text = "***"
            LabelmaeHeikin3.Text = "***"
            Labelmaeheihouwa.Text = "***"
            Labelmaeheihouwa2.Text = "***"
            Labelmaeheihouwa3.Text = "***"
            Labelsample.Text = NumericUpDown1.Value
            Labelsample2.Text = NumericUpDown2.Value
            Labelsample3.Text = NumericUpDown3.Value
            Labelheikin.Text = hikakuBar.Value / 10
            Labelheikin2.Text = hikakuBar2.Value / 10
            Labelheikin3.Text = hikakuBar3.Value / 10
            Labelgoheikin.Text = kansokuheikinBar.Value / 10
            Labelgoheikin2.Text = kansokuheikinBar2.Value / 10
            Labelgoheikin3.Text = kansokuheikinBar3.Value / 10
            Labelshakubo.Text = 1
            ' Pooled sum of squares per degree of freedom. For example, sums 30+40+50 with counts
            ' 5, 5 and 5 give 120/12 = 10. The three counts must total more than 3, or the
            ' denominator is zero.
            bunbo = (heihouwaBar.Value + heihouwaBar2.Value + heihouwaBar3.Value) / (NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3)
            shabunboLabel.Text = System.Math.Round(bunbo, 2)

            LabelJigojiyudo.Text = jiyuDo1
            LabelJigoshaku.Text = jiyuDo2

            ' Each group adds its count times the squared gap between its comparison and observed
            ' means, and the total is divided by 3*bunbo. With counts of 5, gaps of 1, 0 and 0,
            ' and bunbo = 10, the result is 5/30 ≈ 0.17.
            FFFF = (NumericUpDown1.Value * (hikakuBar.Value / 10 - kansokuheikinBar.Value / 10) * (hikakuBar.Value / 10 - kansokuheikinBar.Value / 10) _
                   + NumericUpDown2.Value * (hikakuBar2.Value / 10 - kansokuheikinBar2.Value / 10) * (hikakuBar2.Value / 10 - kansokuheikinBar2.Value / 10) _
                   + NumericUpDown3.Value * (hikakuBar3.Value / 10 - kansokuheikinBar3.Value / 10) * (hikakuBar3.Value / 10 - kansokuheikinBar3.Value / 10)) / (3 * bunbo)
            fLabel.Text = System.Math.Round(FFFF, 2)
            Label17.Text = System.Math.Round(bunbo, 2)
            Label29.Text = 1
        End If

        If RadioButton2.Checked Then
            jiyuDo = NumericUpDown1.Value + maejiyuDo
            jiyuDo1 = 3
            ' Degrees of freedom pool all six counts, the prior counts included, less one per
            ' group.
            jiyuDo2 = NumericUpDown01.Value + NumericUpDown02.Value + NumericUpDown03.Value + NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value - 3
            hehoWa = heihouwaBar.Value + shakudo
            hehoWa2 = heihouwaBar2.Value + shakudo2

            LabelmaeHeikin.Text = maeHeikinBar.Value / 10
            LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10
            LabelmaeHeikin3.Text = maeHeikinBar3.Value / 10
            Labelmaeheihouwa.Text = maebunsanBar.Value
            Labelmaeheihouwa2.Text = maebunsanBar2.Value
            Labelmaeheihouwa3.Text = maebunsanBar3.Value

            LabelJigojiyudo.Text = jiyuDo1
            LabelJigoshaku.Text = jiyuDo2

            Labelsample.Text = NumericUpDown1.Value + NumericUpDown01.Value
            Labelsample2.Text = NumericUpDown2.Value + NumericUpDown02.Value
            Labelsample3.Text = NumericUpDown3.Value + NumericUpDown03.Value
            Labelheikin.Text = hikakuBar.Value / 10
            Labelheikin2.Text = hikakuBar2.Value / 10
            Labelheikin3.Text = hikakuBar3.Value / 10
            Dim Suu1 As Double = maeHeikinBar.Value / 10
            Dim Suu2 As Double = maeHeikinBar2.Value / 10
            Dim Suu3 As Double = maeHeikinBar3.Value / 10
            Dim Suu4 As Double = kansokuheikinBar.Value / 10
            Dim Suu5 As Double = kansokuheikinBar2.Value / 10
            Dim Suu6 As Double = kansokuheikinBar3.Value / 10
            Dim Suu7 As Double = maebunsanBar.Value
            Dim Suu8 As Double = maebunsanBar2.Value
            Dim Suu9 As Double = maebunsanBar3.Value
            Dim Suu10 As Double = heihouwaBar.Value
            Dim Suu11 As Double = heihouwaBar2.Value
            Dim Suu12 As Double = heihouwaBar3.Value
            Dim Suuu1, Suuu2, Suuu3, Suuu4, Suuu5, Suuu6, Suuu7, Suuu8, Suuu9 As Double
            Suuu7 = NumericUpDown1.Value
            Suuu8 = NumericUpDown2.Value
            Suuu9 = NumericUpDown3.Value
            Suuu4 = NumericUpDown01.Value
            Suuu5 = NumericUpDown02.Value
            Suuu6 = NumericUpDown03.Value
            Suuu1 = hikakuBar.Value / 10
            Suuu2 = hikakuBar2.Value / 10
            Suuu3 = hikakuBar3.Value / 10

            ' Count-weighted mean of prior and observed means. A prior count of 4 at mean 2.0 with
            ' 6 samples at mean 3.0 gives (8+18)/10 = 2.6. A group whose prior and sample counts
            ' are both zero yields NaN.
            gogoheikin = (Suuu4 * Suu1 + Suuu7 * Suu4) / (Suuu7 + Suuu4)
            gogoheikin2 = (Suuu5 * Suu2 + Suuu8 * Suu5) / (Suuu8 + Suuu5)
            gogoheikin3 = (Suuu6 * Suu3 + Suuu9 * Suu6) / (Suuu9 + Suuu6)

            Labelgoheikin.Text = System.Math.Round(gogoheikin, 2)
            Labelgoheikin2.Text = System.Math.Round(gogoheikin2, 2)
            Labelgoheikin3.Text = System.Math.Round(gogoheikin3, 2)
            Labelshakubo.Text = jiyuDo2

            ' Adds the six sums of squares and, per group, n0*n/(n0+n) times the squared gap
            ' between the prior and observed means. Counts 4 and 6 with means 2.0 and 3.0 add
            ' 24/10*1 = 2.4.
            bunbo = (Suu10 + Suu11 + Suu12 + Suu7 + Suu8 + Suu9 + Suuu4 * Suuu7 * (Suu1 - Suu4) * (Suu1 - Suu4) / (Suuu4 + Suuu7) + Suuu5 * Suuu8 * (Suu2 - Suu5) * (Suu2 - Suu5) / (Suuu5 + Suuu8) + Suuu6 * Suuu9 * (Suu3 - Suu6) * (Suu3 - Suu6) / (Suuu6 + Suuu9))
            shabunboLabel.Text = System.Math.Round(bunbo, 2)

            LabelJigojiyudo.Text = jiyuDo1
            LabelJigoshaku.Text = jiyuDo2

            ' Multiplying by jiyuDo2 turns the undivided bunbo into a per-degree-of-freedom scale.
            ' This matches the RadioButton1 form, using combined counts n+n0 and the weighted
            ' means in place of the observed ones.
            FFFF = jiyuDo2 * ((Suuu7 + Suuu4) * (Suuu1 - gogoheikin) * (Suuu1 - gogoheikin) + (Suuu8 + Suuu5) * (Suuu2 - gogoheikin2) * (Suuu2 - gogoheikin2) + (Suuu9 + Suuu6) * (Suuu3 - gogoheikin3) * (Suuu3 - gogoheikin3)) / (3 * bunbo)
            fLabel.Text = System.Math.Round(FFFF, 2)
            Label17.Text = System.Math.Round(bunbo, 2)
            Label29.Text = jiyuDo2
        End If

        maxY1 = 1
        ' Curve point i is drawn at pixel x = 500 + 2i and evaluated at x-value sc*i.
        For i = 1 To 250
            X1(i) = 2 * i + 500
            ' The expression has the shape of the F density at sc*i with jiyuDo1 and jiyuDo2
            ' degrees of freedom. The gmA factor is the same in yY1 and maxY1, so it cancels in
            ' the plotted heights but stays in the area sum below.
            yY1(i) = CDbl(gmA(jiyuDo1 + jiyuDo2)) * (jiyuDo1 / jiyuDo2) ^ (jiyuDo1 / 2) * (sc * i) ^ (jiyuDo1 / 2 - 1) / (gmA(jiyuDo1) * gmA(jiyuDo2) * (1 + (jiyuDo1 / jiyuDo2) * (sc * i)) ^ ((jiyuDo1 + jiyuDo2) / 2))
            ' modeY1 is where that density peaks; with jiyuDo1 = 3 and jiyuDo2 = 12 it is
            ' 12/(3*14) ≈ 0.286. Neither this value nor maxY1 depends on i, so each pass
            ' recomputes the same numbers.
            modeY1 = (jiyuDo2 * (jiyuDo1 - 2)) / (jiyuDo1 * (jiyuDo2 + 2))
            maxY1 = CDbl(gmA(jiyuDo1 + jiyuDo2)) * (jiyuDo1 / jiyuDo2) ^ (jiyuDo1 / 2) * (modeY1) ^ (jiyuDo1 / 2 - 1) / (gmA(jiyuDo1) * gmA(jiyuDo2) * (1 + (jiyuDo1 / jiyuDo2) * modeY1) ^ ((jiyuDo1 + jiyuDo2) / 2))
            If RadioButton1.Checked Then

            End If
        Next i
        maxY = maxY1
        For i = 0 To 250
            X1(0) = 500
            ' Heights are scaled so that the mode maps to 250, then offset by 40, giving 40 to 290
            ' before the flip.
            Y1(i) = CInt(yY1(i) / maxY * 250) + 40
        Next
        ' ChuiLabel appears when the curve is at most 10 pixels above its base at both step 80 and
        ' step 170. When only one of the two is that low, its visibility is left as it was.
        If Y1(80) <= 50 And Y1(170) <= 50 Then
            ChuiLabel.Visible = True
        End If
        If Y1(80) > 50 And Y1(170) > 50 Then
            ChuiLabel.Visible = False
        End If
        Dim ispost As Double = 0
        Dim ispost2 As Double = 0
        ' The Y1 − 40 values are summed here, before the flip below, because only at this point is
        ' Y1 − 40 the scaled height.
        For j As Integer = 0 To TrackBarJogen.Value
            ispost2 = ispost2 + Y2(j) - 40
            ispost = ispost + Y1(j) - 40
        Next
        ' Dividing by 250 and multiplying by maxY and sc turns the pixel sum back into density
        ' times step width, a rectangle-rule area from x = 0 up to the marker; the result is
        ' capped at 1.
        ispost2 = ispost2 / 250 * maxY * sc
        ispost = ispost / 250 * maxY * sc

        If ispost2 >= 1.0 Then
            ispost2 = 1.0
        End If
        If ispost >= 1.0 Then
            ispost = 1.0
        End If
        LabelPost.Text = System.Math.Round(ispost, 4)
        For i = 0 To 250
            X1(0) = 500
            Y1(i) = CInt(yY1(i) / maxY * 250) + 40
            ' Screen y grows downward, so 330 − Y1 puts the base at y = 290 and the mode at y =
            ' 40.
            Y1(i) = 330 - Y1(i)
            ' A zero-length DrawLine marks each point; the next loop joins consecutive points into
            ' the curve.
            myGraphics.DrawLine(redPen, X1(i), Y1(i), X1(i), Y1(i))
        Next
        For i = 0 To 249
            myGraphics.DrawLine(redPen, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
        Next
        maeFchi = TrackBarJogen.Value * sc * (shakudo2 * maejiyuDo1 / (shakudo * maejiyuDo2))
        ' Fchi is the x-value at the marker; TrackBarJogen at 100 with sc = 0.04 gives 4.0.
        Fchi = TrackBarJogen.Value * sc
        If RadioButton1.Checked Then
            LabelFchi.Text = System.Math.Round(Fchi, 4)
        End If
        If RadioButton2.Checked Then
            LabelFchi.Text = System.Math.Round(Fchi, 4)
        End If
        ' Drawing done through CreateGraphics is not kept by the form, so anything that
        ' invalidates the form reruns this handler to redraw it.
        redPen.Dispose()
        myPen.Dispose()
        myGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Refresh repaints at once, so the Paint handler reruns with the new value.
    ''' </summary>
    Private Sub heihouwaBar_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' Caps group 1's sample count plus prior count at 18; for example, 12 with a prior of 8
        ' lowers NumericUpDown01 to 6. Setting that value raises NumericUpDown01_ValueChanged,
        ' which finds the sum at the cap and only refreshes.
        If NumericUpDown1.Value + NumericUpDown01.Value > 18 Then
            NumericUpDown01.Value = 18 - NumericUpDown1.Value
        End If
        Refresh()
    End Sub

    Private Sub maeshakuBar_ValueChanged(sender As Object, e As EventArgs)
        Refresh()
    End Sub

    ''' <summary>
    ''' Refresh runs before sc is rebuilt, which does not affect the plot because Paint derives sc
    ''' itself; the sc rebuilt here only feeds LabelJogen.
    ''' </summary>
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
            sc = 0.06
        End If
        If sci = 4 Then
            sc = 0.08
        End If
        If sci = 5 Then
            sc = 0.1
        End If
        ' Shows the marker's x-value unrounded; Paint rounds the same product to four places for
        ' LabelFchi.
        LabelJogen.Text = TrackBarJogen.Value * sc
    End Sub

    Private Sub Form11_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        ' The manual is looked up in the program's folder. Process.Start opens the file with its
        ' registered viewer.
        If Not (System.IO.File.Exists(ManualPath)) Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Return
        End If
        System.Diagnostics.Process.Start(ManualPath)
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click(sender As Object, e As EventArgs) Handles ButtonVer.Click
        ' ShowDialog blocks this form until versionD is closed.
        versionD.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" + vbCr + "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" + vbCr + "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" + vbCr + "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub TrackBarJogen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarJogen.ValueChanged
        Refresh()
        ' The panel's x of 500 + 2*value is the pixel of curve point i = value, so the marker
        ' lines up with the drawn curve.
        PanelJogen.Location = New Point(500 + TrackBarJogen.Value * 2, 40)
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
            sc = 0.06
        End If
        If sci = 4 Then
            sc = 0.08
        End If
        If sci = 5 Then
            sc = 0.1
        End If
        LabelJogen.Text = TrackBarJogen.Value * sc

        If RadioButton1.Checked Then

        End If
    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        ' Groups 2 and 3 cap the pair at 19, one more than group 1; each pair of handlers applies
        ' its cap from either side.
        If NumericUpDown02.Value + NumericUpDown2.Value > 19 Then
            NumericUpDown02.Value = 19 - NumericUpDown2.Value
        End If
        Refresh()
    End Sub

    Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs)
        Refresh()
    End Sub

    Private Sub maeshakuBar2_ValueChanged(sender As Object, e As EventArgs)
        Refresh()
    End Sub

    Private Sub heihouwaBar2_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar2.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown3.ValueChanged
        If NumericUpDown3.Value + NumericUpDown03.Value > 19 Then
            NumericUpDown03.Value = 19 - NumericUpDown3.Value
        End If
        Refresh()
    End Sub

    Private Sub NumericUpDown03_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown03.ValueChanged
        ' Mirrors NumericUpDown3_ValueChanged: when NumericUpDown03 pushes the pair over 19, it
        ' lowers NumericUpDown3 instead.
        If NumericUpDown03.Value + NumericUpDown3.Value > 19 Then
            NumericUpDown3.Value = 19 - NumericUpDown03.Value
        End If
        Refresh()
    End Sub

    Private Sub NumericUpDown01_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown01.ValueChanged
        ' Mirrors NumericUpDown1_ValueChanged with the same cap of 18, here lowering
        ' NumericUpDown1.
        If NumericUpDown01.Value + NumericUpDown1.Value > 18 Then
            NumericUpDown1.Value = 18 - NumericUpDown01.Value
        End If
        Refresh()
    End Sub

    Private Sub NumericUpDown02_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown02.ValueChanged
        ' Same cap of 19 as NumericUpDown2_ValueChanged, with NumericUpDown2 lowered instead.
        If NumericUpDown02.Value + NumericUpDown2.Value > 19 Then
            NumericUpDown2.Value = 19 - NumericUpDown02.Value
        End If
        Refresh()
    End Sub

    ''' <summary>
    ''' The mean sliders only trigger a repaint; Paint reads their values and divides them by 10.
    ''' </summary>
    Private Sub kansokuheikinBar_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar.ValueChanged
        Refresh()
    End Sub

    Private Sub kansokuheikinBar3_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar3.ValueChanged
        Refresh()
    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar2.ValueChanged
        Refresh()
    End Sub

    Private Sub hikakuBar_ValueChanged(sender As Object, e As EventArgs) Handles hikakuBar.ValueChanged
        Refresh()
    End Sub

    Private Sub hikakuBar2_ValueChanged(sender As Object, e As EventArgs) Handles hikakuBar2.ValueChanged
        Refresh()
    End Sub

    Private Sub hikakuBar3_ValueChanged(sender As Object, e As EventArgs) Handles hikakuBar3.ValueChanged
        Refresh()
    End Sub


    ''' <summary>
    ''' The prior-mean sliders affect the result only in RadioButton2 mode, but they repaint in
    ''' either mode.
    ''' </summary>
    Private Sub maeHeikinBar_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar.ValueChanged
        Refresh()
    End Sub

    Private Sub maeHeikinBar3_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar3.ValueChanged
        Refresh()
    End Sub
End Class
