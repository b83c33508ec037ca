' Builds a normal curve for the difference of two beta-distributed quantities and draws it over x
' from -1 to 1. Its mean and variance come from the count pairs in eight numeric boxes, and it is
' integrated between two track-bar positions. Every input handler calls Refresh, so the Paint
' handler recomputes all fields, curves and labels from scratch on each repaint; the fields only
' carry values between paints. Radio button 1 uses the A1/B1/A2/B2 counts alone, while radio
' button 2 adds the A01/B01/A02/B02 counts and also draws a blue curve from those counts alone. A
' separate path captures the client area into a bitmap with BitBlt and prints it at 75% size.
Imports System.Math
Public Class FormExtra2
    Inherits System.Windows.Forms.Form
    Public FEX2_form() As FormExtra2
    Dim sampleSu As Long
    Dim bunsan As Double
    Dim heikin As Double
    ''' <summary>
    ''' The pre* fields are filled from a01/b01/a02/b02 only, and the post* fields from all counts.
    ''' Suffix 1 or 2 marks the group; the unsuffixed heikin is group 1 minus group 2 and the
    ''' unsuffixed bunsan is the sum of both groups' variances.
    ''' </summary>
    Dim prebunsan As Double
    Dim prebunsan1 As Double
    Dim prebunsan2 As Double
    Dim preheikin As Double
    Dim preheikin1 As Double
    Dim preheikin2 As Double
    Dim postbunsan As Double
    Dim postbunsan1 As Double
    Dim postbunsan2 As Double
    Dim postheikin As Double
    Dim postheikin1 As Double
    Dim postheikin2 As Double
    Dim myu As Double
    Dim g As Double
    Dim gg As Double
    Dim z As Double
    Dim zz As Double
    Dim ddd As Double
    Dim a1 As Double
    Dim b1 As Double
    Dim a2 As Double
    Dim b2 As Double
    Dim a01 As Double
    Dim b01 As Double
    Dim a02 As Double
    Dim b02 As Double
    Private Sub FormExtra2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Does all calculation as well as drawing, so any change to the formulas belongs here. It
    ''' draws through CreateGraphics rather than e.Graphics, and it rewrites every result label on
    ''' each repaint.
    ''' </summary>
    Private Sub 平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint


        Dim graph As Graphics
        Dim haikei As Pen
        graph = Me.CreateGraphics()
        haikei = New Pen(Color.Red, 2)
        Dim graph2 As Graphics
        Dim haikei2 As Pen
        graph2 = Me.CreateGraphics()
        haikei2 = New Pen(Color.Blue, 2)


        ' In mode 1 the pre* fields are not recomputed and keep their earlier values, which are 0
        ' before mode 2 has ever run; the blue curve and preSum results are then zeroed or
        ' replaced with "***" further down.
        If RadioButton1.Checked = True Then
            haikei2.Width = 0
            NumericUpDownA01.Enabled = False
            NumericUpDownA02.Enabled = False
            NumericUpDownB01.Enabled = False
            NumericUpDownB02.Enabled = False

            a1 = NumericUpDownA1.Value
            b1 = NumericUpDownB1.Value
            a2 = NumericUpDownA2.Value
            b2 = NumericUpDownB2.Value

            LabelP01S.Text = CStr(0)
            LabelP02S.Text = CStr(0)
            LabelP1S.Text = CStr(a1)
            LabelP2S.Text = CStr(a2)

            ' Zeroing these keeps the prior counts from a previous mode-2 paint out of later reads
            ' of the fields.
            a01 = 0
            a02 = 0
            b01 = 0
            b02 = 0

            ' These are the mean α/(α+β) and variance αβ/((α+β)²(α+β+1)) of a beta distribution
            ' with α = a+1 and β = b+1. For example, a1 = b1 = 10 gives 11/22 = 0.5 and
            ' 121/(22·22·23) ≈ 0.01087.
            postheikin1 = (a1 + 1) / (a1 + 1 + b1 + 1)
            postheikin2 = (a2 + 1) / (a2 + 1 + b2 + 1)
            postbunsan1 = (a1 + 1) * (b1 + 1) / ((a1 + 1 + b1 + 1) * (a1 + 1 + b1 + 1) * (a1 + 1 + b1 + 1 + 1))
            postbunsan2 = (a2 + 1) * (b2 + 1) / ((a2 + 1 + b2 + 1) * (a2 + 1 + b2 + 1) * (a2 + 1 + b2 + 1 + 1))
            ' The difference takes the mean difference and the summed variance. With both groups
            ' at 10/10 this gives mean 0 and variance ≈ 0.02174.
            postheikin = postheikin1 - postheikin2
            postbunsan = postbunsan1 + postbunsan2

            LabelPrebunsan.Text = "***"
            LabelPreheikin.Text = "***"
            LabelJigobunsan.Text = CStr(postbunsan)
            LabelJigoheikin.Text = CStr(postheikin)
        End If


        ' Same formulas as mode 1, but each group's α and β are the two count boxes added together
        ' plus 1.
        If RadioButton2.Checked = True Then
            NumericUpDownA01.Enabled = True
            NumericUpDownA02.Enabled = True
            NumericUpDownB01.Enabled = True
            NumericUpDownB02.Enabled = True

            a1 = NumericUpDownA1.Value
            b1 = NumericUpDownB1.Value
            a2 = NumericUpDownA2.Value
            b2 = NumericUpDownB2.Value

            a01 = NumericUpDownA01.Value
            b01 = NumericUpDownB01.Value
            a02 = NumericUpDownA02.Value
            b02 = NumericUpDownB02.Value

            LabelP01S.Text = CStr(a01)
            LabelP02S.Text = CStr(a02)
            LabelP1S.Text = CStr(a1)
            LabelP2S.Text = CStr(a2)

            postheikin1 = (a1 + a01 + 1) / (a1 + a01 + 1 + b1 + b01 + 1)
            postheikin2 = (a2 + a02 + 1) / (a2 + a02 + 1 + b2 + b02 + 1)
            postbunsan1 = (a1 + a01 + 1) * (b1 + b01 + 1) / ((a1 + a01 + 1 + b1 + b01 + 1) * (a1 + a01 + 1 + b1 + b01 + 1) * (a1 + a01 + 1 + b1 + b01 + 1 + 1))
            postbunsan2 = (a2 + a02 + 1) * (b2 + b02 + 1) / ((a2 + a02 + 1 + b2 + b02 + 1) * (a2 + a02 + 1 + b2 + b02 + 1) * (a2 + a02 + 1 + b2 + b02 + 1 + 1))
            postheikin = postheikin1 - postheikin2
            postbunsan = postbunsan1 + postbunsan2

            ' The prior curve uses only the A0x/B0x counts, so the blue curve shows where the red
            ' one would be without the A/B counts.
            preheikin1 = (a01 + 1) / (a01 + 1 + b01 + 1)
            preheikin2 = (a02 + 1) / (a02 + 1 + b02 + 1)
            prebunsan1 = (a01 + 1) * (b01 + 1) / ((a01 + 1 + b01 + 1) * (a01 + 1 + b01 + 1) * (a01 + 1 + b01 + 1 + 1))
            prebunsan2 = (a02 + 1) * (b02 + 1) / ((a02 + 1 + b02 + 1) * (a02 + 1 + b02 + 1) * (a02 + 1 + b02 + 1 + 1))
            preheikin = preheikin1 - preheikin2
            prebunsan = prebunsan1 + prebunsan2

            LabelPreheikin.Text = CStr(preheikin)
            LabelPrebunsan.Text = CStr(prebunsan)
            LabelJigobunsan.Text = CStr(postbunsan)
            LabelJigoheikin.Text = CStr(postheikin)
        End If


        Dim I As Integer
        Dim fa0(500) As Integer
        Dim fa(500) As Double
        Dim fa_y(500) As Integer
        Dim faa As Double
        Dim fb0(500) As Integer
        Dim fb(500) As Double
        Dim fb_y(500) As Integer
        faa = 1
        Dim fbb2 As Double = 1
        For I = 0 To 500
            fa0(I) = I + 450
            ' Normal density at x = 0.004·I − 1. A variance of 0 makes this division produce
            ' infinity or NaN instead of raising an error, because the arithmetic is Double.
            fa(I) = (1 / (2 * System.Math.PI * postbunsan)) ^ 0.5 * Math.Exp(-1 * (postheikin - (0.004 * I - 1)) * (postheikin - (0.004 * I - 1)) / (2 * postbunsan))
            ' faa is the curve's peak height 1/√(2πσ²). It is the same on every pass and is used
            ' only to scale the drawing.
            faa = (1 / (2 * System.Math.PI * postbunsan)) ^ 0.5

            fb0(I) = I + 450
            fb(I) = (1 / (2 * System.Math.PI * prebunsan)) ^ 0.5 * Math.Exp(-1 * (preheikin - (0.004 * I - 1)) * (preheikin - (0.004 * I - 1)) / (2 * prebunsan))
            fbb2 = (1 / (2 * System.Math.PI * prebunsan)) ^ 0.5
            ' Setting fbb2 to faa makes the scaling below depend on the red curve alone, and fb =
            ' 0 flattens the blue curve onto the baseline.
            If RadioButton1.Checked = True Then
                fbb2 = faa
                fb(I) = 0
            End If
        Next
        For I = 0 To 500
            ' Both curves share the larger peak as their scale, so the taller curve reaches y = 50
            ' and a density of 0 sits at y = 300. For example, f = peak/2 gives 350 − (125 + 50) =
            ' 175.
            If faa > fbb2 Then
                fa_y(I) = CInt(fa(I) / faa * 250) + 50
                fa_y(I) = 350 - fa_y(I)
                fb_y(I) = CInt(fb(I) / faa * 250) + 50
                fb_y(I) = 350 - fb_y(I)
            Else
                fa_y(I) = CInt(fa(I) / fbb2 * 250) + 50
                fa_y(I) = 350 - fa_y(I)
                fb_y(I) = CInt(fb(I) / fbb2 * 250) + 50
                fb_y(I) = 350 - fb_y(I)
            End If
            ' Each pair of equal endpoints draws a single dot. The next loop joins neighbours,
            ' which is why it stops at 499 and reads I + 1.
            graph.DrawLine(haikei, fa0(I), fa_y(I), fa0(I), fa_y(I))
            graph2.DrawLine(haikei2, fb0(I), fb_y(I), fb0(I), fb_y(I))
        Next
        For I = 0 To 499
            graph.DrawLine(haikei, fa0(I), fa_y(I), fa0(I + 1), fa_y(I + 1))
            graph2.DrawLine(haikei2, fb0(I), fb_y(I), fb0(I + 1), fb_y(I + 1))
        Next
        haikei.Dispose()
        haikei2.Dispose()
        graph.Dispose()
        graph2.Dispose()

        LabelKakushin.Text = LabelJigoheikin.Text
        ' 1.96 times the standard deviation, the half-width of a 95% normal interval. For the
        ' 10/10 example this is 1.96 × √0.02174 ≈ 0.289.
        LabelKakushin2.Text = CStr(Math.Pow(postbunsan, 0.5) * 1.96)
        ' Track-bar value v maps to x = 0.004·v − 1, matching the curve's index, so 0 → −1, 250 →
        ' 0 and 500 → 1.
        LabelJogen.Text = CStr(Math.Round(TrackBarJogen.Value * 0.004 - 1, 3))
        LabelKagen.Text = CStr(Math.Round(TrackBarKagen.Value * 0.004 - 1, 3))
        Label200.Text = CStr(Math.Round(TrackBarJogen.Value * 0.004 - 1, 3))
        Label201.Text = CStr(Math.Round(TrackBarKagen.Value * 0.004 - 1, 3))
        Label202.Text = CStr(Math.Round(TrackBarJogen.Value * 0.004 - 1, 3))
        Label203.Text = CStr(Math.Round(TrackBarKagen.Value * 0.004 - 1, 3))

        Dim I2 As Integer
        Dim postSum As Double = 0
        Dim preSum As Double = 0

        ' Rectangle-rule integral with strip width 0.004 over the inclusive tick range. Equal
        ' bounds still sum one strip. If Kagen were above Jogen the loop would not run and the
        ' result would be 0; the Scroll handlers keep the bars in order.
        For I2 = TrackBarKagen.Value To TrackBarJogen.Value
            postSum = postSum + 0.004 * ((1 / (2 * System.Math.PI * postbunsan)) ^ 0.5 * Math.Exp(-1 * (postheikin - (0.004 * I2 - 1)) * (postheikin - (0.004 * I2 - 1)) / (2 * postbunsan)))
            preSum = preSum + 0.004 * ((1 / (2 * System.Math.PI * prebunsan)) ^ 0.5 * Math.Exp(-1 * (preheikin - (0.004 * I2 - 1)) * (preheikin - (0.004 * I2 - 1)) / (2 * prebunsan)))
        Next

        Labelpost.Text = CStr(Math.Round(postSum, 4))
        probValue.Text = CStr(Math.Round(preSum, 4))

        ' In mode 1 the prior fields are stale or 0, so the preSum shown just above is replaced.
        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If

        gg = (2 * System.Math.PI) ^ 0.5 * Math.Exp(-g) * g ^ g
        zz = (2 * System.Math.PI) ^ 0.5 * Math.Exp(-g) * z ^ z
        ddd = (2 * System.Math.PI) ^ 0.5 * Math.Exp(-g - z) * (z + g) ^ (z + g)
    End Sub

    Private Sub FormExtra2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub


    ''' <summary>
    ''' Closing goes through the form's Closing event, whose handler is empty.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        versionD.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Return keeps a missing file from reaching Process.Start, which would otherwise throw.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '説明書のファイルがあるか調べる
        If System.IO.File.Exists(ManualPath) = False Then
            System.Windows.Forms.MessageBox.Show( _
             "正しくインストールされてないか、または誤って削除された可能性があります", _
             "ファイルが見つかりません")
            Return
        End If
        '説明書を開く
        System.Diagnostics.Process.Start(ManualPath)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows usage notes: curve heights are rescaled, results are rounded, the integrated
        ' probabilities can differ noticeably from the true values for some curve shapes, and the
        ' screen may flicker.
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & Chr(13) & _
               "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & Chr(13) & _
               "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & Chr(13) & _
               "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", _
               MsgBoxStyle.Exclamation)

    End Sub


    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub



    ''' <summary>
    ''' The marker panels use the same 450-pixel offset as the curve's x coordinates, so each panel
    ''' sits over the point the track bar selects.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value, 50)
    End Sub

    Private Sub TrackBarKagen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value, 50)

    End Sub
    ''' <summary>
    ''' Scroll is raised only for mouse or keyboard moves. Pushing the other bar here raises that
    ''' bar's ValueChanged, which repaints, and keeps Kagen ≤ Jogen for the integration loop.
    ''' </summary>
    Private Sub TrackBarJogen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If

    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If

    End Sub

    Private Sub NumericUpDownB1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownB1.ValueChanged
        Me.Refresh()
    End Sub
    Private Sub NumericUpDownA1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownA1.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDownB2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownB2.ValueChanged
        Me.Refresh()
    End Sub
    Private Sub NumericUpDownA2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownA2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDownA02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownA02.ValueChanged
        Me.Refresh()
    End Sub
    Private Sub NumericUpDownB02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownB02.ValueChanged
        Me.Refresh()
    End Sub
    Private Sub NumericUpDownA01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownA01.ValueChanged
        Me.Refresh()
    End Sub
    Private Sub NumericUpDownB01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownB01.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Switching modes changes both radio buttons, so both handlers run and the form repaints
    ''' twice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each assignment that changes a value raises its ValueChanged handler. Those handlers
    ''' repaint, and the repaint rewrites the result labels computed from the new inputs.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        RadioButton1.Checked = True
        NumericUpDownA1.Value = 10
        NumericUpDownB1.Value = 10
        NumericUpDownA2.Value = 10
        NumericUpDownB2.Value = 10
        NumericUpDownA01.Value = 10
        NumericUpDownB01.Value = 10
        NumericUpDownA02.Value = 10
        NumericUpDownB02.Value = 10
        LabelKagen.Text = CStr(-1)
        LabelJogen.Text = CStr(1)
        probValue.Text = "***"
        Labelpost.Text = CStr(1)
        Label200.Text = CStr(1)
        Label201.Text = CStr(-1)
        Label202.Text = CStr(1)
        Label203.Text = CStr(-1)
        TrackBarJogen.Value = 500
        TrackBarKagen.Value = 0


    End Sub

    '印刷用
    ' 印刷する画像
    Private memoryImage As Bitmap
    '印刷するメソッド
    Public Sub PrintForm(ByVal frm As Form)
        'フォームのスクリーンショットを取得
        memoryImage = CaptureControl(frm)

        'PrintDocumentオブジェクトの作成
        Dim pd As New System.Drawing.Printing.PrintDocument()
        'PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage

        '「印刷」ダイアログを表示する
        Dim dlg As New System.Windows.Forms.PrintDialog()
        ' PrintDocument1_PrintPage reads memoryImage, so the capture above must finish before
        ' Print is called.
        dlg.Document = pd
        Try
            ' Cancelling the dialog skips printing, but the Finally block still disposes the
            ' captured image.
            If dlg.ShowDialog() = DialogResult.OK Then
                '印刷の実行
                pd.Print()
            End If
        Finally
            '後始末
            memoryImage.Dispose()
            pd.Dispose()
            dlg.Dispose()
        End Try
    End Sub

    'コントロールのスクリーンショットを撮る
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのGraphicsオブジェクトを取得する
        Dim g As Graphics = ctrl.CreateGraphics()
        '描画先とするImageオブジェクトを作成する
        Dim canvas As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim memg As Graphics = Graphics.FromImage(canvas)

        '転送元のデバイスコンテキストを取得
        Dim hdcSrc As IntPtr = g.GetHdc()
        '転送先のデバイスコンテキストを取得
        Dim hdcDest As IntPtr = memg.GetHdc()
        'ビットブロック転送
        BitBlt(hdcDest, 0, 0, canvas.Width, canvas.Height, hdcSrc, 0, 0, SRCCOPY)
        'デバイスコンテキストを解放
        g.ReleaseHdc(hdcSrc)
        ' Each HDC is released before its Graphics is disposed; a Graphics cannot be drawn with
        ' while its HDC is held.
        memg.ReleaseHdc(hdcDest)

        '後始末
        memg.Dispose()
        g.Dispose()

        ' The caller owns the returned bitmap and must dispose it, as PrintForm does in its
        ' Finally block.
        Return canvas
    End Function

    'PrintPage イベントハンドラ
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one page, because HasMorePages is left false. The image is scaled to 75% at a
        ' 35-unit offset, so a 1000×700 capture prints as 750×525.
        Dim p As Double
        Dim w As Integer = memoryImage.Width
        Dim h As Integer = memoryImage.Height

        '用紙に合わせて印刷されるようにサイズを調節する
        p = 0.75
        w = CInt(w * p)
        h = CInt(h * p)
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub


    '転送のための定数
    Private Const SRCCOPY As Integer = &HCC0020

    'BitBlt関数の宣言
    Private Declare Function BitBlt Lib "gdi32.dll" ( _
        ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
        ByVal nYDest As Integer, ByVal nWidth As Integer, _
        ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
        ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
        ByVal dwRop As Integer) As Boolean

    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing ends the click with an error message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub
L0:
        ' Err.Description holds the message of whichever call in PrintForm failed.
        MessageBox.Show(Err.Description)
    End Sub

End Class
