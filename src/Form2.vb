' Draws two densities of the inverse-chi-squared form for a population variance with a known mean.
' One uses the prior degrees of freedom and scale; the other uses the data alone or the data plus
' the prior, depending on which radio button is checked. Each input handler calls Refresh, and the
' Paint handler rereads every control on each repaint. It evaluates both curves at 250 points,
' scales them to a common pixel height, sums pixel heights below the upper-limit slider to
' estimate probabilities, and draws the curves. Other handlers reset the inputs, switch the labels
' between Japanese and English, open the manual, and print a snapshot of the form.
Option Explicit On
Imports System.Drawing.Printing

Public Class Form2
    Public F2_form() As Form2
    ''' <summary>
    ''' Degrees of freedom and sum of squares for the curve drawn with the red pen: the data-only
    ''' values, or the data values plus the prior ones, set in Paint.
    ''' </summary>
    Dim jiyuDo As Long
    Dim hehoWa As Double
    Dim sampleSu As Long
    Dim bunsan As Double
    Dim heikin As Double
    Dim myu As Double
    ''' <summary>
    ''' Divides each density in the place of its normalizing constant and is indexed by a
    ''' degrees-of-freedom value. It has 31 entries (indices 0 to 30), so the cap of 28 on the
    ''' combined up-down values keeps every index used in Paint inside the table.
    ''' </summary>
    Dim gmA() As Double = {1, 1.772453851, 1, 0.886226925, 1, 1.329340388, 2, 3.32335097, 6, 11.63172839, _
                           24, 52.34277778, 120, 287.8852778, 720, 1871.254305, 5040, 14034.40729, 40320, 119292.462, _
                           362880, 1133278.389, 3628800, 11899423.08, 39916800, 136843365.4, 479001600, 1710542068, _
                           6227020800, 23092317917, 87178291200}
    ''' <summary>
    ''' Both are Long. They hold the prior degrees of freedom and prior scale, reread from
    ''' NumericUpDown1 and maeshakuBar on every paint.
    ''' </summary>
    Dim maejiyuDo, shakudo As Long
    Dim i As Integer
    ''' <summary>
    ''' Index i from 1 to 250 is one sample point at x = sc * i. X1 holds its pixel column, yY1 and
    ''' yY2 hold the raw density values, and Y1 and Y2 hold the pixel rows derived from them.
    ''' </summary>
    Dim X1(250) As Integer
    Dim yY1(250) As Double
    Dim Y1(250) As Integer
    ''' <summary>
    ''' Peak density values of the two curves. maxY is the larger of the two and becomes the common
    ''' vertical scale, so both curves share one height scale.
    ''' </summary>
    Dim maxY1 As Double
    Dim yY2(250) As Double
    Dim Y2(250) As Integer
    Dim maxY2 As Double
    Dim maxY As Double
    ''' <summary>
    ''' Horizontal step per sample point, chosen from yokoScaleBar positions 0 to 6. The full axis
    ''' spans sc * 250; for example, position 2 gives 0.04 * 250 = 10.
    ''' </summary>
    Dim sc As Double
    Dim sci As Integer

    Friend WithEvents switch As Button
    Dim daii As Integer
    Friend WithEvents LabelDOF As Label

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the form see key presses before the focused control does, so the KeyPress handler
        ' below receives them.
        KeyPreview = True
    End Sub

    Private Sub Form2_KeyPress(ByVal sender As Object, _
                  ByVal e As System.Windows.Forms.KeyPressEventArgs) _
         Handles Me.KeyPress
        Static keydown As String
        keydown = keydown & e.KeyChar
        If keydown.Length >= 5 Then keydown = keydown
        If keydown.Length = 5 And keydown = "xyzzy" Then
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole plot from the current control values on every repaint. The value-changed
    ''' handlers call Refresh, which repaints at once, so this method is the single place where the
    ''' curves and probabilities are computed.
    ''' </summary>
    Private Sub 分散推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As System.Drawing.Graphics = Me.CreateGraphics
        Dim HP As New Pen(Drawing.Color.Blue, 2)

        Dim G2 As System.Drawing.Graphics = Me.CreateGraphics
        Dim HP2 As New Pen(Drawing.Color.Red, 2)

        Label19.Text = heihouwaBar.Value
        maejiyuDo = NumericUpDown1.Value
        shakudo = maeshakuBar.Value


        sci = yokoScaleBar.Value

        ' Same position-to-step mapping as in the scale and upper-limit handlers; a position
        ' outside 0 to 6 keeps the previous sc.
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
            sc = 0.08
        End If
        If sci = 4 Then
            sc = 0.2
        End If
        If sci = 5 Then
            sc = 0.4
        End If
        If sci = 6 Then
            sc = 2
        End If

        ' Axis labels show the x value at the right end (sample 250) and at the middle (sample
        ' 125).
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * (250 / 2)

        ' Data-only case: the red curve uses n and S directly, and the prior-related labels show
        ' "***". The blue pen's width is set to 0 because the blue curve is zeroed further down.
        If RadioButton1.Checked = True Then
            jiyuDo = NumericUpDown2.Value
            hehoWa = heihouwaBar.Value

            LabelMaeJiyudo.Text = "***"
            LabelMaeshaku.Text = "***"
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = hehoWa
            probValue.Text = "***"
            Label17.Text = "***"

            HP.Width = 0.0!
        End If

        ' Prior-plus-data case: degrees of freedom and scale add up. For example, n = 5, ν0 = 3, S
        ' = 10 and λ0 = 4 give jiyuDo = 8 and hehoWa = 14. If neither button is checked, jiyuDo
        ' and hehoWa keep their previous values.
        If RadioButton2.Checked = True Then
            jiyuDo = CLng(NumericUpDown2.Value + maejiyuDo)
            hehoWa = heihouwaBar.Value + shakudo

            LabelMaeJiyudo.Text = maejiyuDo
            LabelMaeshaku.Text = shakudo
            LabelJigojiyudo.Text = jiyuDo
            LabelJigoshaku.Text = hehoWa
            Label17.Text = maeshakuBar.Value
        End If

        maxY1 = 1
        maxY2 = 1

        For i = 1 To 250

            ' Two pixels per sample starting at column 450. Sample 250 lands at 950; X1(0) = 450
            ' is filled in by the next loop.
            X1(i) = (1 * i * 2) + 450

            ' Density at x = sc * i: (1/gmA(ν)) · (λ/2)^(ν/2) · x^(−ν/2−1) · exp(−λ/(2x)). yY2
            ' uses the prior parameters and yY1 uses jiyuDo and hehoWa.
            yY2(i) = (1 / gmA(maejiyuDo)) * (((shakudo) / 2) ^ ((maejiyuDo) / 2)) _
                    * ((sc * i) ^ (-1 * ((maejiyuDo) / 2) - 1)) _
                    * Math.Exp(-1 * ((shakudo) / (2 * sc * i)))
            yY1(i) = (1 / gmA(jiyuDo)) * ((hehoWa / 2) ^ ((jiyuDo) / 2)) _
                    * ((sc * i) ^ (-1 * ((jiyuDo) / 2) - 1)) _
                    * Math.Exp(-1 * (hehoWa) / (2 * sc * i))

            ' Evaluates the same density at x = λ/(ν+2), the point where this density peaks, to
            ' get each curve's maximum for vertical scaling.
            maxY2 = (1 / gmA(maejiyuDo)) * ((shakudo / 2) ^ (maejiyuDo / 2)) _
                    * ((shakudo / (maejiyuDo + 2)) ^ (-1 * (maejiyuDo / 2) - 1)) _
                    * Math.Exp(-1 * shakudo / (2 * shakudo / (maejiyuDo + 2)))
            maxY1 = (1 / gmA(jiyuDo)) * ((hehoWa / 2) ^ ((jiyuDo) / 2)) _
                    * ((hehoWa / (jiyuDo + 2)) ^ (-1 * ((jiyuDo) / 2) - 1)) _
                    * Math.Exp(-1 * hehoWa / (2 * hehoWa / (jiyuDo + 2)))

            ' If the peak lies closer to zero than half a step, no sample point hits it. The first
            ' sample is then forced to the peak value so the curve still reaches full height.
            If CInt(hehoWa / (jiyuDo + 2) / sc) = 0 Then
                yY1(1) = maxY1
            End If
            If CInt((shakudo / (maejiyuDo + 2)) / sc) = 0 Then
                yY2(1) = maxY2
            End If

            ' With no prior, the blue curve is flattened to zero. maxY2 is set to 1 so it cannot
            ' win the comparison below by accident; maxY is then overridden with maxY1 anyway.
            If RadioButton1.Checked = True Then
                yY2(1) = 0
                yY2(i) = 0
                maxY2 = 1
            End If

        Next i

        If maxY2 < maxY1 Then
            maxY = maxY1
        End If
        If maxY2 >= maxY1 Then
            maxY = maxY2
        End If
        If RadioButton1.Checked = True Then
            maxY = maxY1
        End If


        ' Pixel heights before flipping: 50 means zero density and 300 means maxY. For example, y
        ' = maxY / 2 gives 125 + 50 = 175. These unflipped values feed the warning and the
        ' probability sums, which is why they are computed before the drawing loop.
        For i = 0 To 250

            X1(0) = 450
            Y2(i) = CInt((yY2(i) / maxY) * (250)) + 50
            Y1(i) = CInt((yY1(i) / maxY) * (250)) + 50

        Next i

        ' The warning appears when the red curve is zero at both samples 80 and 170, which means
        ' the curve is squeezed into a narrow part of the axis. It is hidden when the curve is
        ' above zero at both samples; in mixed cases it keeps its previous state.
        If Y1(80) <= 50 And Y1(170) <= 50 Then
            ChuiLabel.Visible = True
        End If
        If Y1(80) > 50 And Y1(170) > 50 Then
            ChuiLabel.Visible = False
        End If


        Dim PostProb As Double
        Dim PriorProb As Double
        Dim i3 As Integer
        PriorProb = 0
        PostProb = 0
        ' Rectangle-rule integral from sample 0 up to the upper-limit slider. Each term (Y − 50)
        ' is a height in pixels, so dividing by 250 and multiplying by maxY turns it back into a
        ' density, and multiplying by sc supplies the width. For example, 10 samples all at the
        ' peak give 10 · 250 / 250 · maxY · sc.
        For i3 = 0 To TrackBarJogen.Value
            PostProb = PostProb + Y2(i3) - 50
            PriorProb = PriorProb + Y1(i3) - 50
        Next i3
        PostProb = (PostProb / (250)) * maxY * (sc)
        PriorProb = (PriorProb / (250)) * maxY * (sc)

        ' Rounding and the rectangle approximation can push a sum past 1, so each sum is capped at
        ' 1.
        If PostProb >= 1 Then
            PostProb = 1
        End If
        If PriorProb >= 1 Then
            PriorProb = 1
        End If
        ' LabelPost shows the sum from the red (yY1) curve, and probValue shows the sum from the
        ' blue (yY2) curve. The blue value is replaced by "***" when the data-only option is
        ' checked.
        LabelPost.Text = Math.Round(PriorProb, 4)
        probValue.Text = Math.Round(PostProb, 4)

        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If


        'グラフを描画する

        For i = 0 To 250
            X1(0) = 450
            ' Recomputes the heights, then flips them as 350 − Y, because screen rows grow
            ' downward. Zero density lands on row 300 and the peak on row 50.
            Y2(i) = CInt((yY2(i) / maxY) * (250)) + 50
            Y2(i) = 350 - Y2(i)
            Y1(i) = CInt((yY1(i) / maxY) * (250)) + 50
            Y1(i) = 350 - Y1(i)
            g.DrawLine(HP2, X1(i), Y1(i), X1(i), Y1(i))
            G2.DrawLine(HP, X1(i), Y2(i), X1(i), Y2(i))
        Next i

        ' Joins consecutive samples with segments; the previous loop only plotted single points.
        For i = 0 To 249
            g.DrawLine(HP2, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
            G2.DrawLine(HP, X1(i), Y2(i), X1(i + 1), Y2(i + 1))
        Next i
        HP.Dispose()
        HP2.Dispose()
        g.Dispose()
        G2.Dispose()

    End Sub

    Private Sub heihouwaBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles heihouwaBar.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Keeps the two degrees-of-freedom inputs summing to at most 28, so gmA stays within its
        ' indices. For example, setting this one to 20 while the other is 10 changes the other to
        ' 8. That change raises the other control's handler, which finds the sum within range and
        ' refreshes again.
        If NumericUpDown1.Value + NumericUpDown2.Value > 28 Then
            NumericUpDown1.Value = 28 - NumericUpDown2.Value
        End If
        Refresh()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If NumericUpDown1.Value + NumericUpDown2.Value > 28 Then
            NumericUpDown2.Value = 28 - NumericUpDown1.Value
        End If
        Refresh()
    End Sub

    Private Sub maeshakuBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles maeshakuBar.ValueChanged
        Refresh()
    End Sub

    Private Sub yokoScaleBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yokoScaleBar.ValueChanged
        ' Refresh repaints immediately, and Paint computes sc by itself. The lines below recompute
        ' sc only so that the upper-limit labels reflect the new step.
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
            sc = 0.08
        End If
        If sci = 4 Then
            sc = 0.2
        End If
        If sci = 5 Then
            sc = 0.4
        End If
        If sci = 6 Then
            sc = 2
        End If

        ' Upper limit in axis units is the slider index times the step. For example, 100 · 0.04 =
        ' 4.
        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
    End Sub

    Private Sub Form2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub


    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim FilePath As String
        ' ManualPath is read from outside this class. If the file is missing, a not-found message
        ' box is shown and nothing is opened; otherwise Process.Start opens the file with its
        ' associated application.
        FilePath = ManualPath
        ' The manual is looked up in the program's folder.
        If System.IO.File.Exists(FilePath) = False Then
            System.Windows.Forms.MessageBox.Show _
            ("正しくインストールされてないか、または誤って削除された可能性があります", _
            "ファイルが見つかりません")
            Exit Sub
        End If

        Call System.Diagnostics.Process.Start(FilePath)
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows a fixed Japanese note about the vertical scaling, rounding, how the probability is
        ' integrated, and screen flicker.
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr &
               "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr &
               "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr &
               "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Refresh()
        ' Moves the marker panel to column 450 + 2 · value, the same formula as X1. The marker
        ' therefore sits exactly over the sample where the probability sums stop; for example,
        ' value 100 gives column 650 = X1(100).
        PanelJogen.Location = New System.Drawing.Point(450 + (TrackBarJogen.Value * 2), 50)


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
            sc = 0.08
        End If
        If sci = 4 Then
            sc = 0.2
        End If
        If sci = 5 Then
            sc = 0.4
        End If
        If sci = 6 Then
            sc = 2
        End If

        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc

        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Refresh()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Restores the initial inputs. Each control assignment below raises its own ValueChanged
        ' handler, which repaints, so the plot is redrawn several times during the reset.
        ' NumericUpDown2 is set before NumericUpDown1; both equal 1, so the 28 cap never fires.
        RadioButton1.Checked = True
        Label17.Text = "***"
        Label19.Text = 1
        LabelJogen.Text = 0
        probValue.Text = "***"
        LabelPost.Text = 0
        Label200.Text = 0
        Label201.Text = 0
        Label202.Text = 0
        Label203.Text = 0

        maeshakuBar.Value = 1
        heihouwaBar.Value = 1
        yokoScaleBar.Value = 0
        TrackBarJogen.Value = 0
        NumericUpDown2.Value = 1
        NumericUpDown1.Value = 1
    End Sub

    Private Sub Label44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click

    End Sub


    ''' <summary>
    ''' Captures the form before the print dialog opens, so the dialog does not appear in the image.
    ''' The PrintPage handler reads memoryImage during pd.Print. The Finally block disposes the
    ''' image, so every call must capture it again.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)
        '描画してイメージを取得する
        memoryImage = CaptureControl(frm)
        'PrintDocumentオブジェクトの作成
        Dim pd As New PrintDocument
        '印刷ボタンを表示した時にイベントを発生させる
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        'PrintDialogオブジェクトの作成
        Dim pdlg As New PrintDialog
        pdlg.Document = pd
        Try
            'ダイアログを表示する
            If pdlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                '印刷する
                pd.Print()
            End If
        Finally
            memoryImage.Dispose()
            pd.Dispose()
            pdlg.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Bitmap shared between PrintForm and the PrintPage handler; it is valid only while PrintForm
    ''' runs.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' The standard GDI raster operation that copies source pixels to the destination unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' Copies the pixels currently shown in the control's client area into a new bitmap of the same
    ''' size through the two device contexts. Each handle from GetHdc is released before its
    ''' Graphics is disposed. The caller owns the returned bitmap.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        Dim ctrlg As Graphics = ctrl.CreateGraphics()
        Dim bmp As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, ctrlg)
        Dim memg As Graphics = Graphics.FromImage(bmp)
        Dim dc1 As IntPtr = ctrlg.GetHdc()
        Dim dc2 As IntPtr = memg.GetHdc()
        BitBlt(dc2, 0, 0, bmp.Width, bmp.Height, dc1, 0, 0, SRCCOPY)
        ctrlg.ReleaseHdc(dc1)
        memg.ReleaseHdc(dc2)
        memg.Dispose()
        ctrlg.Dispose()
        Return bmp
    End Function
    Private Sub PrintDocument1_PrintPage( _
    ByVal sender As System.Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Draws the snapshot at 75 % size, offset 35 units from the top-left of the page. For
        ' example, an 800 × 600 capture prints as 600 × 450.
        Dim pImageWidth As Integer = memoryImage.Width
        Dim pImageHeight As Integer = memoryImage.Height

        'A3は297×420ミリ　A4用紙の寸法210mm × 297mm

        pImageWidth = CInt(pImageWidth * 0.75)
        pImageHeight = CInt(pImageHeight * 0.75)

        '描画する
        e.Graphics.DrawImage(memoryImage, 35, 35, pImageWidth, pImageHeight)

    End Sub
    ''' <summary>
    ''' Declares the GDI BitBlt function from gdi32.dll, which CaptureControl uses to copy pixels
    ''' from the control's device context into the bitmap's.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" Alias "BitBlt" ( _
    ByVal hdcDest As IntPtr, _
    ByVal nXDest As Integer, _
    ByVal nYDest As Integer, _
    ByVal nWidth As Integer, _
    ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, _
    ByVal nXSrc As Integer, _
    ByVal nYSrc As Integer, _
    ByVal dwRop As Integer) As Boolean


    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any error from capture or printing ends the handler with an error message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)
        Exit Sub
    End Sub

    Dim count As Integer = 1
    Private Sub switch_Click(sender As Object, e As EventArgs) Handles switch.Click
        ' count alternates between 0 and 1. A value of 0 applies the Japanese texts and 1 the
        ' English ones; it starts at 1, so the first click applies English. Any other value only
        ' resets it to 0.
        If count = 0 Then

            ' Moves to 1 so the next click takes the English branch.
            count += 1

            label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label15.Text = "以下の2つのうちいずれかを選択してください"
            label13.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label13.Text = "事前分布の尺度母数λ"
            label14.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label14.Text = "事前分布の自由度ν0"
            label11.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label11.Text = "観測値と既知の平均との差の平方和　　S"
            label10.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label10.Text = "観測値標本数　ｎ"
            label9.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label9.Text = "分散σ  についての事前情報が自然共役事前分布(自由度ν 、尺度母数λ  の逆カイ二乗分布)として得られている場合"
            label8.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label8.Text = "分散σ  についての事前情報が全く得られていない場合"
            button4.Text = "説明書を見る"
            button3.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            button3.Text = "Menuにもどる"
            ButtonVer.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            button1.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            button1.Text = "note"
            label4.Text = "（赤線）"
            label3.Text = "（青線）"
            label2.Text = "母集団の分散の事後分布"
            label1.Text = "母集団の分散の事前分布"
            label25.Text = "）"
            label24.Text = "）"
            label23.Text = "，"
            label22.Text = "，"
            label21.Text = "（"
            label20.Text = "（"
            label6.Text = "："
            label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"
            LabelDOF.Text = "  "
            label16.Text = "（Χ"
            label28.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label30.Text = "Χ"
            label36.Text = "グラフ横軸のスケールを変える"
            ChuiLabel.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
            Label53.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = "の範囲で存在する確率≒"
            Label55.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "と"
            Label46.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label46.Text = "の範囲で存在する確率≒"
            Label201.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Text = "と"
            Label200.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label58.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label58.Text = "事後分布で分散σ　が"
            Label59.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label59.Text = "事前分布で分散σ　が"
            Label49.Text = "範囲上限"
            Button5.Text = "初期表示"
            ButtonPO.Text = "画面を印刷する"
            switch.Text = "日/英"

            ' These labels are shown only with the Japanese texts; the English branch hides them.
            label12.Visible = True
            label33.Visible = True
            label27.Visible = True
            label32.Visible = True
            label34.Visible = True
            label35.Visible = True
            label18.Visible = True
            Label45.Visible = True
            Label47.Visible = True
            Text = "正規母集団の平均が既知で、分散を推測"
        ElseIf count = 1 Then

            label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label15.Text = "Select one of the following"
            label13.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label13.Text = "Scale of prior distribution：λo"
            label14.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label14.Text = "DOF of prior distribution：νo"
            label11.Font = New Font("MS UI Gothic", 9.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label11.Text = "Sum of ( observed value - known average )^2 ： S^2"
            label10.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label10.Text = "Observed sample size：ｎ"
            label9.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The English texts use smaller fonts for several labels than the Japanese branch
            ' does.
            label9.Text = "Prior information on variance is obtained as a natural conjugate prior distribution, X^(-2)(νo,λo)"
            label8.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label8.Text = "No prior information on variance σ^2"
            button4.Text = "Instructions"
            button3.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            button3.Text = "Back to Menu"
            ButtonVer.Font = New Font("MS UI Gothic", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            button1.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            button1.Text = "Note"
            label4.Text = "（Red）"
            label3.Text = "（Blue）"
            label2.Text = "Post. dist. of variance of population"
            label1.Text = "Prior dist. of variance of population"
            label25.Text = "）"
            label24.Text = "）"
            label23.Text = "，"
            label22.Text = "，"
            label21.Text = "（"
            label20.Text = "（"
            label6.Text = "："
            label26.Text = "(ν，λ)is Inverse-chi-squared distribution. DOF:ν、Scale:λ)"
            LabelDOF.Text = "DOF : degree of freedom   post. : posterior   dist. : distribution "
            label16.Text = "（Χ^(-2)"
            label28.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            label30.Text = "Χ"
            label36.Text = "Change the scale on the horizontal axis ←→"
            ChuiLabel.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ChuiLabel.Text = "When calculating the probability, adjust the scale on the horizontal axis of the graph."
            Label53.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = ", the probability Of σ^2≒"
            Label55.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "～"
            Label46.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label46.Text = ", the probability Of σ^2≒"
            Label201.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Text = "～"
            Label200.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label58.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label58.Text = "In the post. dist., in the range of"
            Label59.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label59.Text = "In the prior dist., in the range of"
            Label49.Text = "Upper limit"
            Button5.Text = "Refresh"
            ButtonPO.Text = "Print"
            switch.Text = "JPN/EN"

            label12.Visible = False
            label33.Visible = False
            label27.Visible = False
            label32.Visible = False
            label34.Visible = False
            label35.Visible = False
            label18.Visible = False
            Label45.Visible = False
            Label47.Visible = False

            Me.Text = "Inference of σ^2 with a known μ (μ: mean, σ^2: variance )"
            ' Back to 0 so the next click restores the Japanese texts.
            count = 0
        Else
            count = 0
        End If

    End Sub
End Class
