' Draws, for a chosen n, a curve over integer points built from a precomputed table of modified
' Bessel functions, and reports what share of its total lies between two slider bounds. The
' constructor fills the table once. Every Paint then reads n, a variance and a location from the
' controls, recomputes 10000 curve values, scales the first 501 into a fixed pixel band and sums
' the chosen range. Slider and spinner handlers only call Refresh and move marker panels, so all
' computation lives in Paint. Printing captures the client area into a bitmap shared with the page
' handler, prints it scaled, then disposes it.
Partial Public Class Formln2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read from NumericUpDown100 on every paint; it picks the Bessel order n/2 and the clamp band
    ''' for the table index.
    ''' </summary>
    Private n As Integer
    Private nn As Integer
    ''' <summary>
    ''' Row index into bes, equal to 100 times the Bessel argument, clamped per n.
    ''' </summary>
    Private aaa As Integer

    ''' <summary>
    ''' TrackBar1 value divided by 100, used as the log-scale variance; Button5 sets it to 1.72.
    ''' </summary>
    Private SS As Double
    ''' <summary>
    ''' TrackBar2 value divided by 100, the log-scale location that Log(i) is compared against.
    ''' </summary>
    Private z As Double
    ''' <summary>
    ''' Per-point value n/4 times ((n-1)SS + n(Log(i) - z)^2); its square root is the Bessel
    ''' argument.
    ''' </summary>
    Private a As Double
    Private aa As Double
    Private bes(,) As Decimal
    Private L As Integer

    'WindowsのBitBltAPIを宣言する
    Private Declare Function BitBlt Lib "gdi32.dll" _
        (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
         ByVal nYDest As Integer, ByVal nWidth As Integer, _
         ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
         ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
         ByVal dwRop As Integer) As Boolean
    '定数
    Private Const SRCCOPY As Integer = 13369376

    ''' <summary>
    ''' Set by PrintForm, read by the PrintPage handler, and disposed at the end of PrintForm.
    ''' </summary>
    Private memoryImage As Bitmap

    Public Sub New()
        InitializeComponent()
        ' bes(r, n) = K_{n/2}(r / 100), the modified Bessel function of the second kind that Paint
        ' reads. Row 0 (x = 0, where K is infinite) stays 0; Paint's clamps keep r at 2 or more.
        bes = New Decimal(4240, 10) {}
        For r As Integer = 1 To 4240
            For k As Integer = 0 To 10
                ' VB '/' divides as Double, so r = 136 gives x = 1.36; all orders 0 to 10 are
                ' stored per row so Paint can index by n directly.
                bes(r, k) = CDec(BesselK(k, r / 100))
            Next
        Next
    End Sub

    ''' <summary>
    ''' K_{n/2}(x) for x > 0. Odd n starts from K_{-1/2}(x) = K_{1/2}(x) = sqrt(pi/(2x))e^-x, even n
    ''' from K_0 and K_1 (Abramowitz and Stegun 9.8.1-9.8.8), and both step up with
    ''' K_{v+1}(x) = K_{v-1}(x) + (2v/x)K_v(x).
    ''' </summary>
    Private Function BesselK(ByVal n As Integer, ByVal x As Double) As Double
        Dim k0, k1, k2, v, y As Double
        ' For odd n, k0 and k1 both start as K_{1/2}, so with v = 0.5 the first step gives K_{3/2}
        ' = K_{1/2}(1 + 1/x).
        If n Mod 2 = 1 Then
            k0 = Math.Sqrt(Math.PI / (2 * x)) * Math.Exp(-x)
            k1 = k0
            v = 0.5
        ElseIf x <= 2 Then
            y = (x / 3.75) ^ 2
            Dim i0 As Double = 1 + y * (3.5156229 + y * (3.0899424 + y * (1.2067492 + y * (0.2659732 + y * (0.0360768 + y * 0.0045813)))))
            Dim i1 As Double = x * (0.5 + y * (0.87890594 + y * (0.51498869 + y * (0.15084934 + y * (0.02658733 + y * (0.00301532 + y * 0.00032411))))))
            y = x * x / 4
            k0 = -Math.Log(x / 2) * i0 + (-0.57721566 + y * (0.4227842 + y * (0.23069756 + y * (0.0348859 + y * (0.00262698 + y * (0.0001075 + y * 0.0000074))))))
            k1 = Math.Log(x / 2) * i1 + (1 / x) * (1 + y * (0.15443144 + y * (-0.67278579 + y * (-0.18156897 + y * (-0.01919402 + y * (-0.00110404 + y * -0.00004686))))))
            v = 1
        Else
            ' For x above 2, polynomials in y = 2/x are multiplied by e^-x/sqrt(x), the leading
            ' asymptotic decay.
            y = 2 / x
            k0 = Math.Exp(-x) / Math.Sqrt(x) * (1.25331414 + y * (-0.07832358 + y * (0.02189568 + y * (-0.01062446 + y * (0.00587872 + y * (-0.0025154 + y * 0.00053208))))))
            k1 = Math.Exp(-x) / Math.Sqrt(x) * (1.25331414 + y * (0.23498619 + y * (-0.0365562 + y * (0.01504268 + y * (-0.00780353 + y * (0.00325614 + y * -0.00068245))))))
            v = 1
        End If
        ' Steps v up by one until it reaches n/2: for n = 4, v goes from 1 to 2 once and k1
        ' becomes K_2 = K_0 + (2/x)K_1; for n = 1 or 2 the loop never runs.
        Do While v < n / 2
            k2 = k0 + 2 * v / x * k1
            k0 = k1
            k1 = k2
            v += 1
        Loop
        ' For n = 0 the loop is skipped, so k0 holds K_0 while k1 still holds K_1.
        If n = 0 Then Return k0
        Return k1
    End Function

    ''' <summary>
    ''' Recomputes everything from the current control values on every repaint, so any Refresh from
    ''' the handlers below reruns the full 10000-point loop.
    ''' </summary>
    Private Sub 平均推測_Paint(ByVal sender As Object, _
   ByVal e As PaintEventArgs) Handles Me.Paint

        Dim g1 As Graphics
        n = NumericUpDown100.Value
        SS = TrackBar1.Value / 100.0#
        LabelV.Text = SS
        z = TrackBar2.Value / 100.0#
        LabelH.Text = z
        a = n / 4 * ((n - 1) * SS + n * (Math.Log(nn) - z) ^ 2)
        ' Mean and variance of a log-normal with location z and variance SS: with z = 1 and SS =
        ' 1.72, mean = e^1.86 ≈ 6.42 and variance = e^3.72(e^1.72 - 1) ≈ 189.
        Labelheikin.Text = Math.E ^ (z + 0.5 * SS)
        Labelbunsan.Text = Math.E ^ (2 * z + SS) * (Math.E ^ (SS) - 1)
        g1 = Me.CreateGraphics()
        Dim myPen1 As Pen = New Pen(Color.Red, 1)
        Dim g2 As Graphics
        g2 = Me.CreateGraphics()
        Dim myPen2 As Pen = New Pen(Color.Blue, 1)
        Dim i As Integer
        Dim H1(10000) As Integer
        Dim X(10000) As Double
        Dim Y1(10000) As Integer

        Dim maxy As Double
        maxy = 0.0#
        ' Point 0 is fixed at zero height and x pixel 450, so the drawn curve starts on the
        ' baseline.
        X(0) = 0.0#
        H1(0) = 450

        Dim sumy As Double
        sumy = 0.0#


        For i = 1 To 10000
            ' The x pixel is 450 + i, the same offset the marker panels use, so slider value i
            ' sits over curve point i.
            H1(i) = 1 * i + 450
            a = n / 4 * ((n - 1) * SS + n * (Math.Log(i * 1) - z) ^ 2)
            ' The Bessel argument sqrt(a) is rounded to two decimals and scaled by 100 to give a
            ' bes row: with the Button5 defaults (n = 2, SS = 1.72, z = 1) and i = 1, a = 0.5(1.72
            ' + 2) = 1.86 and sqrt(a) = 1.364, giving row 136.
            aa = (n / 4 * ((n - 1) * SS + n * (Math.Log(i * 1) - z) ^ 2)) ^ 0.5
            aa = Math.Round(aa, 2)
            aa *= 100
            aaa = aa
            Label4.Text = aa
            ' For n from 2 to 10 the row is clamped to a band per n, which keeps it within 1 to
            ' 4240 and off row 0, where the table holds 0.
            If aaa < 10 And n = 2 Then aaa = 10
            If aaa > 900 And n = 2 Then aaa = 900
            If aaa < 110 And n = 3 Then aaa = 110
            If aaa > 1240 And n = 3 Then aaa = 1240
            If aaa < 120 And n = 4 Then aaa = 120
            If aaa > 1651 And n = 4 Then aaa = 1651
            If aaa < 150 And n = 5 Then aaa = 150
            If aaa > 2065 And n = 5 Then aaa = 2065
            If aaa < 150 And n = 6 Then aaa = 150
            If aaa > 2478 And n = 6 Then aaa = 2478
            If aaa < 300 And n = 7 Then aaa = 300
            If aaa > 2800 And n = 7 Then aaa = 2800
            If aaa < 400 And n = 8 Then aaa = 400
            If aaa > 3300 And n = 8 Then aaa = 3300
            If aaa < 550 And n = 9 Then aaa = 550
            If aaa > 3700 And n = 9 Then aaa = 3700
            If aaa < 2 And n = 10 Then aaa = 2
            If aaa > 4240 And n = 10 Then aaa = 4240
            ' X(i) = 2 K_{n/2}(sqrt a) i^((n-2)/2) (4a)^(-n/4); for the i = 1 example this is 2
            ' K_1(1.36) / sqrt(7.44), about 0.73 times K_1(1.36).
            X(i) = CType(bes(aaa, n), Double) * (i * 1) ^ ((n - 2) / 2) * 2 * (1 / (4 * a)) ^ (0.5 * n / 2)

            ' maxy is the peak over all 10000 points, not only the 501 drawn, so the drawn stretch
            ' may stay below the top of the band.
            If maxy < X(i) Then maxy = X(i)
            If maxy > X(500) Then maxy = maxy
            ' sumy totals all 10000 points and is the denominator of the range share below.
            sumy += X(i) * 1


            Label202.Text = TrackBarKagen.Value * 1
            Label203.Text = TrackBarJogen.Value * 1
            LabelKagen.Text = TrackBarKagen.Value * 1
            LabelJogen.Text = TrackBarJogen.Value * 1
        Next


        For i = 0 To 500
            ' Height maps 0..maxy onto 50..300 pixels and is then flipped so larger values sit
            ' higher: X = maxy gives y = 50, and X = 0 gives y = 300.
            Y1(i) = CInt((X(i) / maxy) * 250) + 50
            Y1(i) = 350 - Y1(i)
            ' Zero-length lines plot single points before the next loop joins them into a
            ' polyline.
            g1.DrawLine(myPen1, H1(i), Y1(i), H1(i), Y1(i))
        Next
        For i = 0 To 499
            g1.DrawLine(myPen1, H1(i), Y1(i), H1(i + 1), Y1(i + 1))
        Next


        Dim j As Integer
        Dim sumz As Double
        sumz = 0.0#

        ' Rectangle-rule share: the points from Kagen to Jogen inclusive, divided by the total;
        ' with the defaults 0 to 500 it is the drawn stretch's mass relative to all 10000 points.
        For j = TrackBarKagen.Value To TrackBarJogen.Value
            sumz += X(j) * 1
        Next
        sumz /= sumy
        LabelPost.Text = Math.Round(sumz, 4)
        myPen1.Dispose()
        myPen2.Dispose()
        g1.Dispose()
        g2.Dispose()
    End Sub

    Private Sub Formln2_Closing(ByVal sender As Object, ByVal e As _
    System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Button2.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Button4.Click

        ' The manual is looked up in the program's folder.
        If System.IO.File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
            Return
        Else
            System.Diagnostics.Process.Start(ManualPath)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Button1.Click

        MsgBox("事後確率グラフの縦軸方向は適当な縮尺を用い高さを一定に表示しております。" & vbCr & _
        "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & _
        "確率計算は区分求積法を用いておりますので、グラフ曲線の形によっては実際の値と異なる場合があります。" & vbCr & _
        "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", vbExclamation)

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs)

    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs)
        Me.Refresh()

    End Sub

    Private Sub TrackBarJogen_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        ' Panels mark the bounds at x = 450 + value, aligned with the curve pixels; Refresh first
        ' redraws the curve and the range share.
        PanelKagen.Location = New System.Drawing.Point(450 + TrackBarKagen.Value * 1, 50)
        PanelJogen.Location = New System.Drawing.Point(450 + TrackBarJogen.Value * 1, 50)
    End Sub

    Private Sub TrackBarKagen_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New System.Drawing.Point(450 + TrackBarJogen.Value * 1, 50)
        PanelKagen.Location = New System.Drawing.Point(450 + TrackBarKagen.Value * 1, 50)
    End Sub

    Private Sub TrackBarJogen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        ' Keeps the lower bound at or below the upper: dragging the upper bound below the lower
        ' pulls the lower bound down with it.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then TrackBarKagen.Value = TrackBarJogen.Value
    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        ' Dragging the lower bound past the upper pushes the upper bound up to match.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then TrackBarJogen.Value = TrackBarKagen.Value
    End Sub


    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' Only invalidates; Paint reads TrackBar1 itself.
        Me.Refresh()

    End Sub

    Private Sub TrackBar2_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub


    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles NumericUpDown100.ValueChanged

        Me.Refresh()
    End Sub

    Private Sub TrackBar01_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.Refresh()
    End Sub

    Private Sub TrackBar02_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub

    Public Sub PrintForm(ByVal frm As Form)
        'フォームのイメージを取得し、イメージを印刷する
        'フォームのイメージを取得
        memoryImage = CaptureControl(frm)

        'PrintDocumentオブジェクトを作成
        Dim pd As New System.Drawing.Printing.PrintDocument()
        ' The dialog edits pd's printer settings, so pd.Print uses the printer the user chose.
        Dim dlg As New PrintDialog With {.Document = pd}
        Try
            'PrintPageイベントハンドラを追加
            AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage

            '印刷ダイアログを表示
            Dim dr As DialogResult = dlg.ShowDialog()

            ' Cancel skips printing, but Finally still disposes the captured image, so each call
            ' captures a fresh one.
            If dr = DialogResult.OK Then
                '印刷する
                pd.Print()
            End If
        Finally
            'リソースを解放する
            memoryImage.Dispose()
            dlg.Dispose()
            pd.Dispose()
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Restores the default view: n = 2, variance 1.72, location 1.00 and a range of 0 to 500
        ' covering every drawn point; each assignment raises ValueChanged and so repaints.
        NumericUpDown100.Value = 2
        TrackBar1.Value = 172
        TrackBar2.Value = 100
        TrackBarJogen.Value = 500
        TrackBarKagen.Value = 0
    End Sub

    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのイメージを取得する
        'コントロールのデバイスコンテキストを取得
        Dim g As Graphics = ctrl.CreateGraphics()
        'コントロールと同じ大きさのBitmapを作成
        Dim memoryImage As New Bitmap(ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, g)
        'BitmapのGraphicsを作成
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        'Bitmapにイメージを描く
        'コントロールのデバイスコンテキストのハンドルを取得
        Dim dc As IntPtr = g.GetHdc()
        ' Graphics methods can't be used while their HDC is held, so both handles are released
        ' before the Graphics objects are disposed; BitBlt with SRCCOPY copies the control's
        ' on-screen client pixels into the bitmap at full size.
        Dim memoryGraphicsDC As IntPtr = memoryGraphics.GetHdc()

        BitBlt(memoryGraphicsDC, 0, 0, memoryImage.Width, _
            memoryImage.Height, dc, 0, 0, SRCCOPY)
        'コントロールのデバイスコンテキストのハンドルの解放
        g.ReleaseHdc(dc)
        memoryGraphics.ReleaseHdc(memoryGraphicsDC)

        'リソースを解放する
        memoryGraphics.Dispose()
        g.Dispose()
        'イメージを返す
        Return memoryImage
    End Function

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'イメージを印刷する
        Dim memoryImageWidth As Integer = memoryImage.Width
        Dim memoryImageHeight As Integer = memoryImage.Height
        '少し小さくして印刷
        memoryImageWidth = CType((memoryImageWidth * 0.75), Integer)
        ' Printed at 75% size, 35 units from the page corner: an 800 by 600 capture prints at 600
        ' by 450.
        memoryImageHeight = CType((memoryImageHeight * 0.75), Integer)
        '印刷する
        e.Graphics.DrawImage(memoryImage, 35, 35, _
            memoryImageWidth, memoryImageHeight)
    End Sub

    ''' <summary>
    ''' Any error during capture or printing ends the click with an error message.
    ''' </summary>
    Private Sub ButtonPO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        'フォームのイメージを印刷する
        On Error GoTo L0

        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)

    End Sub


End Class
