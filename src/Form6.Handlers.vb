' Computes and plots the posterior distribution of the difference between two group means,
' optionally combined with prior settings, and reports interval limits and probabilities. Every
' slider, spinner and radio button handler calls Refresh, so the Paint handler runs again and
' rereads all controls into form-level fields, recomputes the statistics, fills the labels and
' redraws both curves. RadioButton1 ignores the prior and RadioButton2 mixes it in. The two range
' TrackBars pick an x-interval that the Paint handler integrates numerically and that the handlers
' mark with moving panels.
Imports System.IO
Imports System.Drawing.Imaging
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form's KeyPress handler see keys before the focused control does.
        Me.KeyPreview = True
    End Sub

    Private Sub Form6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Static keeps al alive between calls, so it accumulates every character typed while the
        ' form has focus.
        Static al As String
        al &= e.KeyChar
        If al.Length >= 5 Then
            al = al
        End If
        If (al.Length = 5) And (String.Compare(al, "ruvak") = 0) Then

        End If
    End Sub

    ''' <summary>
    ''' The only place where the statistics are recomputed. Every input change reaches it through
    ''' Refresh, so its derived fields always reflect the current controls. Other code should read
    ''' those fields only after a repaint.
    ''' </summary>
    Private Sub 周辺事後平均推測_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Labelmid.Text = HScrollBar1.Value
        Labelleft.Text = HScrollBar1.Value - 100
        Labelright.Text = HScrollBar1.Value + 100
        ' HScrollBar2 shifts the range of all four mean sliders. For example, value 5 gives
        ' -950..1050, which reads as -95.0..105.0 after the /10 below.
        kansokuheikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        kansokuheikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        kansokuheikinBar2.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar.Maximum = 1000 + HScrollBar2.Value * 10
        maeHeikinBar2.Minimum = -1000 + HScrollBar2.Value * 10
        maeHeikinBar2.Maximum = 1000 + HScrollBar2.Value * 10
        ' Mean sliders store tenths, so a bar value of 25 means 2.5.
        preheikin = maeHeikinBar.Value / 10
        preheikin2 = maeHeikinBar2.Value / 10
        presamSu = NumericUpDown3.Value
        presamSu2 = NumericUpDown2.Value
        ' Prior degrees of freedom. With both prior counts at 2 this gives 2.
        prejiyuDo = presamSu + presamSu2 - 2
        maeshaku = maeshakuBar.Value
        sampleSu = NumericUpDown1.Value
        sampleSu2 = NumericUpDown4.Value
        kansokuheikin = kansokuheikinBar.Value / 10
        kansokuheikin2 = kansokuheikinBar2.Value / 10
        hehoWa = heihouwaBar.Value
        hehoWa2 = heihouwaBar2.Value
        n = NumericUpDown1.Value
        nn = NumericUpDown4.Value

        If RadioButton1.Checked Then
            presamSu = 0
            presamSu2 = 0
            ' With sample sizes 2 and 2, the degrees of freedom are 2.
            jiyuDo = sampleSu + sampleSu2 - 2
            Sa = kansokuheikin - kansokuheikin2
            ' Effective size for the difference of two means, n1·n2/(n1+n2). Sizes 4 and 6 give
            ' 24/10 = 2.4.
            n1 = sampleSu * sampleSu2 / (sampleSu + sampleSu2)
            ramuda1 = hehoWa + hehoWa2
            LabelmaeHeikin.Text = "****"
            LabelmaeHeikin2.Text = "****"
            probValue.Text = "***"
            LabelmaeJ.Text = "***"

            Label105.Text = "***"  '前事前 　
            Label106.Text = "***"  '前事前 　
            Label107.Text = "***"  '前事前 　
            Label108.Text = "***"  '前事前 　
            Label109.Text = "***"  '前事前 　
            Labelmaeshaku.Text = "***" '前事前 　
            LabelmaeKakushin2.Text = "***" '前事前 　

        Else

            ' Posterior degrees of freedom add both sample sizes to the prior degrees of freedom.
            jiyuDo = sampleSu + sampleSu2 + prejiyuDo
            ' Count-weighted blend of observed and prior mean. Observed 10 from 4 samples with
            ' prior 0 of weight 4 gives 5. It requires presamSu + sampleSu to be non-zero.
            heikin = (kansokuheikin * sampleSu + presamSu * preheikin) / (presamSu + sampleSu)
            heikin2 = (kansokuheikin2 * sampleSu2 + presamSu2 * preheikin2) / (presamSu2 + sampleSu2)
            Sa = heikin - heikin2
            n1 = (sampleSu + presamSu) * (sampleSu2 + presamSu2) / (sampleSu + sampleSu2 + presamSu + presamSu2)
            ' Adds the prior scale, both sums of squares, and for each group n0·n/(n0+n)·(observed
            ' − prior mean)². Counts 2 and 2 with a gap of 3 add 2·2/4·9 = 9.
            ramuda1 = maeshaku + hehoWa + hehoWa2 + presamSu * sampleSu * (kansokuheikin - preheikin) * (kansokuheikin - preheikin) / (presamSu + sampleSu) + presamSu2 * sampleSu2 * (kansokuheikin2 - preheikin2) * (kansokuheikin2 - preheikin2) / (presamSu2 + sampleSu2)
            ' Effective prior size for the difference, built the same way as n1 but from the prior
            ' counts.
            n0 = presamSu * presamSu2 / (presamSu + presamSu2)


            LabelmaeHeikin.Text = maeHeikinBar.Value / 10
            LabelmaeHeikin2.Text = maeHeikinBar2.Value / 10
            maeJ = presamSu + presamSu2 - 2
            LabelmaeJ.Text = maeJ

            Label105.Text = Math.Round(preheikin - preheikin2, 4) '前事前 　
            Label106.Text = maeshaku '前事前 　
            Label107.Text = prejiyuDo '前事前 　
            Label108.Text = Math.Round(n0, 4) '前事前 　
            Label109.Text = prejiyuDo '前事前 　
            Labelmaeshaku.Text = maeshakuBar.Value
            ' Prior interval half-width, using prejiyuDo degrees of freedom and the prior counts.
            LabelmaeKakushin2.Text = Math.Round(t(prejiyuDo) * (maeshaku / prejiyuDo * (1 / presamSu + 1 / presamSu2)) ^ 0.5, 4)  '前事前 　
        End If

        Labelkansokuheikin.Text = kansokuheikinBar.Value / 10
        Labelheihouwa.Text = heihouwaBar.Value
        Labelkansokuheikin2.Text = kansokuheikinBar2.Value / 10
        Labelheihouwa2.Text = heihouwaBar2.Value
        Label100.Text = Math.Round(Sa, 4)
        Label101.Text = Math.Round(ramuda1, 4)
        Label102.Text = Math.Round(jiyuDo, 4)
        Label103.Text = Math.Round(n1, 4)
        Label104.Text = Math.Round(jiyuDo, 4)

        Dim g1 As Graphics = Me.CreateGraphics
        Dim p1 As Pen = New Pen(Color.Red, 2)
        Dim g2 As Graphics = Me.CreateGraphics
        Dim p2 As Pen = New Pen(Color.Blue, 2)

        Dim g3 As Graphics = Me.CreateGraphics
        Dim p3 As Pen = New Pen(Color.Red, 2)
        Dim g4 As Graphics = Me.CreateGraphics
        Dim p4 As Pen = New Pen(Color.Blue, 2)

        ' Reset before the loop; each iteration overwrites them with the curve peaks.
        maxY1 = 1
        maxY2 = 1
        ' 251 points. The x value is 0.8·i + HScrollBar1.Value − 100, spanning the centre ±100
        ' shown in Labelleft and Labelright. For example, i = 125 lands exactly on the centre.
        For i = 0 To 250
            If RadioButton1.Checked Then
                yY2(i) = 0
                ' This is a Student t density with location Sa and squared scale (ramuda1 / jiyuDo) /
                ' n1, as in the pivot shown. It integrates to 1 only if gmGM(v) is the gamma ratio of
                ' (v+1)/2 to v/2.
                yY1(i) = gmGM(jiyuDo) / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5) * (1 + (((0.8 * i + HScrollBar1.Value) - 100 - Sa) ^ 2) / (jiyuDo * ((ramuda1 / jiyuDo) / n1))) ^ (-1 * (jiyuDo + 1) / 2)
                ' With no prior curve, maxY2 = 0 forces the scaling below to use maxY1.
                maxY2 = 0
                ' The bracketed factor equals 1 at x = Sa, so the leading coefficient is the
                ' curve's peak height.
                maxY1 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5)
                p2.Width = 0
            Else

                yY2(i) = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * (maeshaku / prejiyuDo) / n0) ^ 0.5) * (1 + (((0.8 * i + HScrollBar1.Value) - 100 - (preheikin - preheikin2)) ^ 2) / (prejiyuDo * (maeshaku / prejiyuDo) / n0)) ^ (-1 * (prejiyuDo + 1) / 2)
                yY1(i) = gmGM(jiyuDo) / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5) * (1 + (((0.8 * i + HScrollBar1.Value) - 100 - Sa) ^ 2) / (jiyuDo * ((ramuda1 / jiyuDo) / n1))) ^ (-1 * (jiyuDo + 1) / 2)
                ' Peak of the prior curve, computed the same way from the prior parameters.
                maxY2 = gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * (maeshaku / prejiyuDo) / n0) ^ 0.5)
                maxY1 = gmGM(jiyuDo) / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5)


            End If


            ' Screen x runs from 450 to 950 at 2 pixels per sample. The range panels below use the
            ' same mapping.
            X1(i) = 2 * i + 450
            X2(i) = 2 * i + 450


            ' Both curves share the larger peak so their heights stay comparable. A value at the
            ' peak maps to y = 350 − 300 = 50, and zero maps to 300.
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
            ' Plots each sample as a zero-length line; the next loop then joins them.
            g2.DrawLine(p2, X2(i), Y2(i), X2(i), Y2(i))
            g1.DrawLine(p1, X1(i), Y1(i), X1(i), Y1(i))
        Next

        ' Stops at 249 because each segment reaches sample i + 1, giving 250 segments.
        For i = 0 To 249

            g1.DrawLine(p1, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            g2.DrawLine(p2, X2(i), Y2(i), X2(i + 1), Y2(i + 1))

        Next
        p1.Dispose()
        p2.Dispose()
        p3.Dispose()
        p4.Dispose()
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()

        ' The posterior interval centre is the mean difference Sa.
        LabelKakushin.Text = Label100.Text
        If RadioButton1.Checked Then

            ' The half-width is t(df) * sqrt(ramuda1 / df * (1/n1 + 1/n2)). The two radio buttons
            ' are exclusive, so exactly one of these branches sets the label.
            LabelKakushin2.Text = Math.Round(t(jiyuDo) * (ramuda1 / jiyuDo * (1 / sampleSu + 1 / sampleSu2)) ^ 0.5, 4)

        End If
        If RadioButton2.Checked Then

            ' Same half-width form as the no-prior case, but each group's count includes its prior
            ' count.
            LabelKakushin2.Text = Math.Round(t(jiyuDo) * (ramuda1 / jiyuDo * ((1 / (presamSu + sampleSu) + 1 / (presamSu2 + sampleSu2)))) ^ 0.5, 4)

        End If
        LabelmaeKakushin.Text = Label105.Text '前事前 　


        '事後信用区間の生成

        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        ' A TrackBar value v maps to 0.8·v − 100 + HScrollBar1.Value, the same scale as curve
        ' sample i. For example, 250 gives centre + 100.
        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        Label200.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label201.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label202.Text = Math.Round(TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value, 2)
        Label203.Text = Math.Round(TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value, 2)

        Dim j As Integer
        Dim Sum As Double = 0
        Dim Sum0 As Double = 0

        ' Rectangle-rule integral with width 0.8 over the inclusive index range, so the full range
        ' 0..250 sums 251 terms. The prior sum is computed in both modes but shown only when a
        ' prior is used.
        For j = TrackBarKagen.Value To TrackBarJogen.Value


            Sum += 0.8 * (gmGM(jiyuDo) / ((jiyuDo * Math.PI * (ramuda1 / jiyuDo) / n1) ^ 0.5)) * (1 + (((0.8 * j + HScrollBar1.Value - 100 - Sa) ^ 2) / (jiyuDo * ((ramuda1 / jiyuDo) / n1)))) ^ (-1 * (jiyuDo + 1) / 2)
            Sum0 += 0.8 * (gmGM(prejiyuDo) / ((prejiyuDo * Math.PI * (maeshaku / prejiyuDo) / n0) ^ 0.5)) * (1 + (((0.8 * j + HScrollBar1.Value - 100 - (preheikin - preheikin2)) ^ 2) / (prejiyuDo * (maeshaku / prejiyuDo) / n0))) ^ (-1 * (prejiyuDo + 1) / 2)

        Next

        ' The rectangle sum can slightly exceed 1, so it is clamped to keep a valid probability.
        If Sum > 1 Then Sum = 1
        If Sum0 > 1 Then Sum0 = 1

        Labelpost.Text = Math.Round(Sum, 4)  '事後 　
        If Not RadioButton1.Checked Then probValue.Text = Math.Round(Sum0, 4) '事前 　 
        If RadioButton1.Checked Then probValue.Text = "***"

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Refresh repaints at once, which reruns the Paint handler and every calculation.
        Me.Refresh()
    End Sub


    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub

    Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub Form6_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Refresh()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' The manual is looked up in the executable's folder.
        If Not System.IO.File.Exists(ManualPath) Then
            ' Shows a message and returns without attempting to open a missing file.
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Exit Sub
        End If
        ' Opens the file with whatever application the shell associates with it.
        System.Diagnostics.Process.Start(ManualPath)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        ' Modal: blocks this form until the version dialog closes.
        versionD.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr &
                         "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr &
                         "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr &
                         "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。",
                MsgBoxStyle.Exclamation)

    End Sub


    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click

    End Sub

    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        ' 450 + 2·value matches the curve's screen x, so each panel sits over the sample at that
        ' index. Both panels move because the Scroll handlers may have changed the other bar.
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
    End Sub
    Private Sub TrackBarKagen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)

    End Sub
    Private Sub TrackBarJogen_Scroll(sender As Object, e As EventArgs) Handles TrackBarJogen.Scroll
        ' Keeps the lower bound no greater than the upper one. Setting the other bar raises its
        ' ValueChanged, which repaints and moves its panel.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then TrackBarKagen.Value = TrackBarJogen.Value
    End Sub

    Private Sub TrackBarKagen_Scroll(sender As Object, e As EventArgs) Handles TrackBarKagen.Scroll
        ' Mirror of the rule above: moving the lower bar past the upper pushes the upper along.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then TrackBarJogen.Value = TrackBarKagen.Value
    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles kansokuheikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar2_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown4.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maejiyuudoUpDown_ValueChanged(sender As Object, e As EventArgs)
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged
        Me.Refresh()

    End Sub
    Private Sub HScrollBar2_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar2.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each Value assignment raises its ValueChanged and repaints. Minimum and Maximum are set
    ''' before Value so that 0 is inside the range. The next Paint recomputes the labels set here
    ''' from the controls.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        HScrollBar1.Value = 0
        HScrollBar2.Value = 0
        RadioButton1.Checked = True
        NumericUpDown1.Value = 2
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 2
        NumericUpDown4.Value = 2

        LabelmaeHeikin.Text = "****"
        LabelmaeHeikin2.Text = "****"
        Labelkansokuheikin.Text = 0
        Labelkansokuheikin2.Text = 0
        Labelheihouwa.Text = 100
        Labelheihouwa2.Text = 100

        maeHeikinBar.Minimum = -1000
        maeHeikinBar.Maximum = 1000
        maeHeikinBar.Value = 0
        maeHeikinBar2.Minimum = -1000
        maeHeikinBar2.Maximum = 1000
        maeHeikinBar2.Value = 0
        maeshakuBar.Value = 100
        kansokuheikinBar.Minimum = -1000
        kansokuheikinBar.Maximum = 1000
        kansokuheikinBar.Value = 0
        kansokuheikinBar2.Minimum = -1000
        kansokuheikinBar2.Maximum = 1000
        kansokuheikinBar2.Value = 0
        heihouwaBar.Value = 100
        heihouwaBar2.Value = 100

        LabelJogen.Text = 100
        LabelKagen.Text = -100
        ' 0 and 250 span the whole plotted curve, matching labels −100 and 100 at centre 0.
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0

        Label200.Text = 100
        Label201.Text = -100
        Label202.Text = 100
        Label203.Text = -100

        probValue.Text = "***"
    End Sub
    ''' <summary>
    ''' Captures the form into memoryImage, which the PrintPage handler draws. Print runs
    ''' synchronously, so the Finally block can dispose the image after printing, on cancel or on
    ''' error.
    ''' </summary>
    Public Sub PrintForm(frm As Form)
        memoryImage = CaptureControl(frm)
        Dim pd As New System.Drawing.Printing.PrintDocument()
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        Dim ppd As New PrintDialog()
        ppd.Document = pd
        Try
            If ppd.ShowDialog() = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            memoryImage.Dispose()
            pd.Dispose()
            ppd.Dispose()
        End Try
    End Sub

End Class
