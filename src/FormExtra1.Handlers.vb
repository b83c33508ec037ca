Option Strict Off
Imports System.Drawing.Printing
Partial Public Class FormExtra1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelKagen As System.Windows.Forms.Panel
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents LabelKagen As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarKagen As System.Windows.Forms.TrackBar

    Private memoryImage As Bitmap
    Const SRCCOPY As Integer = &HCC0020
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean

    ''' <summary>
    ''' Recomputes every figure and redraws both curves on each paint; the input handlers only call
    ''' Refresh. π from 0 to 1 is plotted across pixels 450 to 950 between the axis lines at y=50
    ''' and y=300. The red curve is the posterior and the blue curve is the prior.
    ''' </summary>
    Private Sub 平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim tuika3 As System.Drawing.Graphics
        tuika3 = Me.CreateGraphics()
        Dim Fpen1 As New System.Drawing.Pen(Drawing.Color.Red, 2)
        Dim tuika As System.Drawing.Graphics
        tuika = Me.CreateGraphics()
        Dim Fpen2 As New System.Drawing.Pen(Drawing.Color.Blue, 2)

        Dim a0, b0, a, b As Double
        Dim s As Integer = SeikoBar.Value
        Dim f As Integer = SippaiBar.Value
        SeikoLabel.Text = s
        SippaiLabel.Text = f
        siKouLabel.Text = s + f

        ' 局所一様分布 P(π) ∝ π^(-1/2) (1-π)^(-1/2) is Be(1/2, 1/2); the earlier counts are not used.
        If RadioButton1.Checked = True Then
            maeSeikoBar.Enabled = False
            maeSippaiBar.Enabled = False
            maeSeikoLabel.Text = "***"
            maeSippaiLabel.Text = "***"
            a0 = 0.5
            b0 = 0.5
        End If
        ' 自然共役事前分布: s0 earlier successes and f0 failures give Be(s0+1, f0+1), so no counts
        ' give the uniform Be(1, 1).
        If RadioButton2.Checked = True Then
            maeSeikoBar.Enabled = True
            maeSippaiBar.Enabled = True
            maeSeikoLabel.Text = maeSeikoBar.Value
            maeSippaiLabel.Text = maeSippaiBar.Value
            a0 = maeSeikoBar.Value + 1
            b0 = maeSippaiBar.Value + 1
        End If
        ' The posterior adds the observed successes and failures to the prior's parameters.
        a = a0 + s
        b = b0 + f

        ' Be(a, b) has mean a/(a+b) and variance ab/((a+b)^2(a+b+1)); Be(1, 1) gives 0.5 and 1/12.
        Labela.Text = a0
        Labelb.Text = b0
        kkitaichi.Text = Math.Round(a0 / (a0 + b0), 8)
        bbunsan.Text = Math.Round(a0 * b0 / ((a0 + b0) * (a0 + b0) * (a0 + b0 + 1)), 8)
        mmoodo.Text = モード(a0, b0)
        moodo.Text = mmoodo.Text

        LabelAA.Text = a
        LabelBB.Text = b
        kitaichi.Text = Math.Round(a / (a + b), 8)
        Lbunsan.Text = Math.Round(a * b / ((a + b) * (a + b) * (a + b + 1)), 8)
        postmoodo.Text = モード(a, b)

        Dim i, k As Integer
        Dim x As Double
        Dim wb(500) As Integer
        Dim hb(500) As Double
        Dim hj(500) As Integer
        Dim wb0(500) As Integer
        Dim hb0(500) As Double
        Dim hj0(500) As Integer
        Dim 面積 As Double = 0
        Dim 面積0 As Double = 0
        Dim 分母 As Double = 0

        ' Areas under π^(a-1)(1-π)^(b-1) by the midpoint rule over 250 strips of 0.004, one per
        ' range-bar step. The rule never reads π=0 or 1, where a parameter below 1 is infinite.
        For k = 0 To 249
            x = 0.004 * (k + 0.5)
            面積 = 面積 + 0.004 * x ^ (a - 1) * (1 - x) ^ (b - 1)
            面積0 = 面積0 + 0.004 * x ^ (a0 - 1) * (1 - x) ^ (b0 - 1)
        Next k

        ' Pixel 450+i is π = 0.002*i; the two end pixels are read half a pixel inside.
        For i = 0 To 500
            x = 0.002 * i
            If i = 0 Then x = 0.001
            If i = 500 Then x = 0.999
            wb(i) = i + 450
            hb(i) = x ^ (a - 1) * (1 - x) ^ (b - 1) / 面積
            wb0(i) = i + 450
            hb0(i) = x ^ (a0 - 1) * (1 - x) ^ (b0 - 1) / 面積0
            分母 = Math.Max(分母, Math.Max(hb(i), hb0(i)))
        Next i

        For i = 0 To 500
            ' The highest point of the two curves is 250 px high, and a zero density lands on y=300.
            hj(i) = 300 - Math.Round(hb(i) / 分母 * 250)
            hj0(i) = 300 - Math.Round(hb0(i) / 分母 * 250)
            tuika3.DrawLine(Fpen1, wb(i), hj(i), wb(i), hj(i))
            tuika.DrawLine(Fpen2, wb0(i), hj0(i), wb0(i), hj0(i))
        Next i

        For i = 0 To 499
            tuika3.DrawLine(Fpen1, wb(i), hj(i), wb(i + 1), hj(i + 1))
            tuika.DrawLine(Fpen2, wb0(i), hj0(i), wb0(i + 1), hj0(i + 1))
        Next i
        Fpen1.Dispose()
        Fpen2.Dispose()
        tuika3.Dispose()
        tuika.Dispose()

        ' A range-bar value (0 to 250) is π = value*0.004, the same mapping as the panels' x.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.004, 3)
        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.004, 3)

        Label200.Text = Math.Round(TrackBarKagen.Value * 0.004, 3)
        Label201.Text = Math.Round(TrackBarJogen.Value * 0.004, 3)
        Label202.Text = Math.Round(TrackBarKagen.Value * 0.004, 3)
        Label203.Text = Math.Round(TrackBarJogen.Value * 0.004, 3)

        ' The same midpoint strips between the bounds, over the whole area, so 0 to 1 gives 1.
        Dim Seigun As Double = 0
        Dim Seigun0 As Double = 0
        For k = TrackBarKagen.Value To TrackBarJogen.Value - 1
            x = 0.004 * (k + 0.5)
            Seigun = Seigun + 0.004 * x ^ (a - 1) * (1 - x) ^ (b - 1) / 面積
            Seigun0 = Seigun0 + 0.004 * x ^ (a0 - 1) * (1 - x) ^ (b0 - 1) / 面積0
        Next k

        Labelpost.Text = Math.Round(Seigun, 4)
        probValue.Text = Math.Round(Seigun0, 4)
    End Sub

    ''' <summary>
    ''' Mode of Be(a, b): (a-1)/(a+b-2), held to 0 or 1 where one parameter is below 1 and the
    ''' density peaks at that end. With both at most 1 there is no single mode ("-").
    ''' </summary>
    Private Function モード(ByVal a As Double, ByVal b As Double) As String
        If a <= 1 And b <= 1 Then
            Return "-"
        End If
        Return Math.Round(Math.Max(0, Math.Min(1, (a - 1) / (a + b - 2))), 8)
    End Function

    Private Sub maebunsanBar_ValueChanged(sender As Object, e As EventArgs)

        Me.Refresh()
    End Sub

    Private Sub FormExtra1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing


    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    Private Sub ButtonVer_Click(sender As Object, e As EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' The manual is looked up in the program's folder.
        If IO.File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            System.Diagnostics.Process.Start(ManualPath)
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & Chr(&HD) & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & Chr(&HD) & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。特にベータ分布の2つの母数の差が大きい場合や母数の片方の値が小さい場合は誤差が増加します。" & Chr(&HD) & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", vbExclamation)

    End Sub

    ''' <summary>
    ''' Runs when the upper-bound slider changes. Both panels are moved whichever slider changed, so
    ''' each panel sits at x = 450 + 2 × its slider value, e.g. 250 gives x = 950.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarJogen.ValueChanged
        '便宜上2つのTrackBarValueChanged後に行う処理を記してます

        Me.Refresh()

        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)

    End Sub

    ''' <summary>
    ''' Runs when the lower-bound slider changes and mirrors the handler above, so both panels stay
    ''' in step.
    ''' </summary>
    Private Sub TrackBarKagen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarKagen.ValueChanged
        '便宜上2つのTrackBarValueChanged後に行う処理を記してます

        Me.Refresh()

        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)

    End Sub

    Private Sub TrackBarJogen_Scroll(sender As Object, e As EventArgs) Handles TrackBarJogen.Scroll

        ' Scroll fires only on user movement. Dragging the upper bound below the lower one pulls
        ' the lower bound down, so lower never exceeds upper.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    Private Sub TrackBarKagen_Scroll(sender As Object, e As EventArgs) Handles TrackBarKagen.Scroll

        ' Dragging the lower bound past the upper one pushes the upper bound up with it.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub


    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        Me.Refresh()

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

        Me.Refresh()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        RadioButton1.Checked = True
        '連続型-----------------------------------------------
        LabelKagen.Text = 0
        LabelJogen.Text = 1

        '離散型 Binomial-------------------------------------------
        probValue.Text = 1
        Labelpost.Text = 1
        '離散型 beta-------------------------------------------
        Label200.Text = 0
        Label201.Text = 1
        Label202.Text = 0
        Label203.Text = 1

        ' Upper is set before lower, and the sliders are set after the labels, because each slider
        ' change redraws the form.
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0

        ' Zeroing all four bars keeps each sum under 30, so the caps do not adjust them.
        maeSeikoBar.Value = 0
        maeSippaiBar.Value = 0
        SeikoBar.Value = 0
        SippaiBar.Value = 0
        maeSeikoLabel.Text = "***"
        maeSippaiLabel.Text = "***"
    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs)
        Me.Refresh()
    End Sub

    Private Sub maeSeikoBar_ValueChanged(sender As Object, e As EventArgs) Handles maeSeikoBar.ValueChanged

        Me.Refresh()

        ' Keeps earlier successes plus failures at 30 or less. For example, 20 and 15 cut failures
        ' to 10. Setting the other bar fires its handler. That handler sees a sum of exactly 30
        ' and assigns the value already held, so no further change event follows.
        If maeSeikoBar.Value + maeSippaiBar.Value >= 30 Then
            maeSippaiBar.Value = 30 - maeSeikoBar.Value
        End If
    End Sub

    Private Sub maeSippaiBar_ValueChanged(sender As Object, e As EventArgs) Handles maeSippaiBar.ValueChanged

        Me.Refresh()

        If maeSeikoBar.Value + maeSippaiBar.Value >= 30 Then
            maeSeikoBar.Value = 30 - maeSippaiBar.Value
        End If
    End Sub

    Private Sub SeikoBar_ValueChanged(sender As Object, e As EventArgs) Handles SeikoBar.ValueChanged

        Me.Refresh()

        ' Same cap of 30 applies to the new successes and failures.
        If SeikoBar.Value + SippaiBar.Value >= 30 Then
            SippaiBar.Value = 30 - SeikoBar.Value
        End If
    End Sub

    Private Sub SippaiBar_ValueChanged(sender As Object, e As EventArgs) Handles SippaiBar.ValueChanged

        Me.Refresh()

        If SeikoBar.Value + SippaiBar.Value >= 30 Then
            SeikoBar.Value = 30 - SippaiBar.Value
        End If
    End Sub
    Public Sub PrintForm(ByVal frm As Form)

        ' Captured before the print dialog opens, so the dialog itself is not in the image.
        memoryImage = CaptureControl(frm)

        'PrintDocumentオブジェクトの作成
        Dim pd As New PrintDocument()
        'PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        'PrintDialogオブジェクトの作成
        Dim dlg As New PrintDialog()
        'Documentプロパティの設定
        dlg.Document = pd
        '印刷の実行
        'ユーザーがOKボタンを押したか調べる
        If dlg.ShowDialog() = DialogResult.OK Then
            pd.Print()
        End If

        ' PrintPage reads this bitmap, so it is released only after printing has finished or been
        ' cancelled.
        memoryImage.Dispose()
        pd.Dispose()
        dlg.Dispose()

    End Sub
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのImageを作成する
        Dim myGraphics As Graphics = ctrl.CreateGraphics()
        ' Sized to the client area, so the title bar and borders are not copied.
        Dim myBitmap As New Bitmap(ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(myBitmap)
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()
        BitBlt(dc2, 0, 0, myBitmap.Width, myBitmap.Height, dc1, 0, 0, SRCCOPY)
        ' Each handle from GetHdc must be released before its Graphics is used again or disposed.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()

        Return myBitmap
    End Function
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Dim w As Integer = memoryImage.Width
        Dim h As Integer = memoryImage.Height
        '大きさを0.75倍にする
        w = CInt(w * 0.75)
        h = CInt(h * 0.75)

        '座標35,35の位置に拡大縮小して描く
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub

    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing releases the captured image and shows the error.
        On Error GoTo last
        Me.PrintForm(Me)
        Exit Sub
last:
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        MessageBox.Show(Err.Description, "印刷できませんでした")
    End Sub

End Class
