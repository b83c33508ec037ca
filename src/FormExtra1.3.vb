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

    Private Sub maebunsanBar_ValueChanged(sender As Object, e As EventArgs)

        Me.Refresh()
    End Sub

    Private Sub Sagyo_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing


    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    Private Sub ButtonVer_Click(sender As Object, e As EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' A relative name is resolved against the current working directory.
        If IO.File.Exists("BIT_manual.pdf") = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            System.Diagnostics.Process.Start("BIT_manual.pdf")
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & Chr(&HD) & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & Chr(&HD) & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。特にベータ分布の2つの母数の差が大きい場合や母数の片方の値が小さい場合は誤差が増加します。" & Chr(&HD) & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", vbExclamation)

    End Sub

    ''' <summary>
    ''' Runs when the upper-bound slider changes. Both panels are moved whichever slider changed, so
    ''' each panel sits at x = 450 + 2 × its slider value, e.g. 250 gives x = 950.
    ''' </summary>
    Private Sub TrackBarKagen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarJogen.ValueChanged
        '便宜上2つのTrackBarValueChanged後に行う処理を記してます

        Me.Refresh()

        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 2, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 2, 50)

    End Sub

    ''' <summary>
    ''' Runs when the lower-bound slider changes and mirrors the handler above, so both panels stay
    ''' in step.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(sender As Object, e As EventArgs) Handles TrackBarKagen.ValueChanged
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
        ' Any error while capturing or printing ends the handler with no message.
        On Error GoTo last
        Me.PrintForm(Me)
last:
    End Sub

End Class
