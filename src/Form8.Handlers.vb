' These handlers keep the form's inputs consistent and redraw the form after each change. Every
' selector, up-down box and track bar ends in Me.Refresh, which repaints at once with the new
' settings. The horizontal scale bar and the limit bar share the fields sci and sc, which turn a
' bar position into the values shown in the axis and limit labels. Button5 sets every input back
' to its starting value. Printing runs in a fixed order: PrintForm fills memoryImage through
' CaptureControl, PrintDocument1_PrintPage draws it, and PrintForm then disposes it.
Imports System.Drawing.Printing

Partial Public Class Form8
    Inherits System.Windows.Forms.Form


    Private Sub Label46_Click(sender As System.Object, e As System.EventArgs) Handles Label46.Click

    End Sub

    Private Sub Label92_Click(sender As System.Object, e As System.EventArgs) Handles Label92.Click

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub

    ' νo + n stays at 29 or less for each population, so ν1, ν2 ≦ 28 and Paint never reads past
    ' gmA(57). The value just entered gives way, so it never falls below its Minimum.
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Example: NumericUpDown2 at 4 and this box set to 27 gives 31, so this box becomes 25.
        ' Setting Value here raises this handler again, and the sum of 29 then passes straight to
        ' Refresh.
        If NumericUpDown1.Value + NumericUpDown2.Value > 29 Then
            NumericUpDown1.Value = 29 - NumericUpDown2.Value
        End If
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        If NumericUpDown1.Value + NumericUpDown2.Value > 29 Then
            NumericUpDown2.Value = 29 - NumericUpDown1.Value
        End If
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        ' The same cap of 29 holds for the NumericUpDown3 and NumericUpDown4 pair.
        If NumericUpDown4.Value + NumericUpDown3.Value > 29 Then
            NumericUpDown3.Value = 29 - NumericUpDown4.Value
        End If
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        If NumericUpDown4.Value + NumericUpDown3.Value > 29 Then
            NumericUpDown4.Value = 29 - NumericUpDown3.Value
        End If
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' These four bars change no state here. They only force a redraw.
    ''' </summary>
    Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeshakuBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub yokoScaleBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yokoScaleBar.ValueChanged
        ' Positions 0 to 6 map to fixed factors. Any other position leaves sc as it was. Example:
        ' position 3 gives sc 0.08, so LabelSaidai shows 20 and LabelHanbun shows 10.
        sci = yokoScaleBar.Value
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2.0
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125
        ' The limit labels are rewritten here too, because a new scale changes the value a limit
        ' position stands for. Example: TrackBarJogen at 50 with sc 0.08 shows 4.
        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
        Label203.Text = TrackBarJogen.Value * sc
        Me.Refresh()
    End Sub

    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        ' The green marker sits on the last step of the probability sum, 2 pixels per step.
        PanelJogen.Location = New System.Drawing.Point(450 + TrackBarJogen.Value * 2, 50)
        ' sc is worked out again here so the labels do not depend on the scale handler having run
        ' first. This table must match the one in yokoScaleBar_ValueChanged.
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
        Me.Refresh()
    End Sub

    Private Sub Form8_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The existence check turns a missing manual into a message instead of an exception from
        ' Process.Start.
        If System.IO.File.Exists(ManualPath) Then
            System.Diagnostics.Process.Start(ManualPath)
        Else
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" + vbCr + "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" + vbCr + "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" + vbCr + "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub


    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        ' Each assignment that changes a value raises its ValueChanged handler. So scale 0 sets sc
        ' to 0.004, and the up-down values 3+4 and 4+3 stay under the cap of 29.
        RadioButton1.Checked = True
        yokoScaleBar.Value = 0

        NumericUpDown1.Value = 3
        NumericUpDown2.Value = 4
        NumericUpDown3.Value = 4
        NumericUpDown4.Value = 3

        Label17.Text = "***"
        Label68.Text = "***"

        Label19.Text = 1
        Label61.Text = 1

        maeshakuBar.Value = 1
        maeshakuBar2.Value = 1

        heihouwaBar.Value = 1
        heihouwaBar2.Value = 1

        ' If TrackBarJogen was not already 0, its handler moves the marker back to x 450 and
        ' rewrites these labels as 0 × sc, which is still 0.
        LabelJogen.Text = 0
        TrackBarJogen.Value = 0

        LabelmaeFchi.Text = "***"

        Label201.Text = 0
        LabelFchi.Text = 0
        Label203.Text = 0

        probValue.Text = "***"

    End Sub

    Public Sub PrintForm(ByVal frm As Form)
        ' The form is captured before the print dialog opens, so the dialog does not appear in the
        ' image.
        memoryImage = CaptureControl(frm)

        'PrintDocumentオブジェクトの作成
        Dim pd As System.Drawing.Printing.PrintDocument = _
            New System.Drawing.Printing.PrintDocument

        'PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf _
            PrintDocument1_PrintPage

        'プリンタを選択して印刷
        Dim pdi As System.Windows.Forms.PrintDialog = _
        New System.Windows.Forms.PrintDialog
        pdi.Document = pd

        Try
            If pdi.ShowDialog() = _
                System.Windows.Forms.DialogResult.OK Then
                pd.Print()
            End If
        Finally
            ' Finally disposes the image and print objects whether the user cancels or printing
            ' throws. pd.Print has finished drawing by this point, so memoryImage is no longer
            ' needed.
            memoryImage.Dispose()
            pd.Dispose()
            pdi.Dispose()
        End Try
    End Sub
    Public Function CaptureControl(ByVal ctrl As System.Windows.Forms.Control) As Bitmap

        ' The client area is copied from the screen device context. This means it captures what is
        ' currently shown there, including anything drawn over it.
        Dim g1 As Graphics = ctrl.CreateGraphics()

        Dim img As Bitmap = New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g1)

        Dim g2 As Graphics = Graphics.FromImage(img)

        Dim dc1 As IntPtr = g1.GetHdc()
        Dim dc2 As IntPtr = g2.GetHdc()

        BitBlt(dc2, 0, 0, img.Width, img.Height, dc1, 0, 0, SRCCOPY)

        ' Both device-context handles are released before their Graphics are disposed, because a
        ' Graphics cannot be used while its handle is held.
        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)

        g2.Dispose()
        g1.Dispose()

        ' The caller owns the returned bitmap. PrintForm disposes it.
        Return img
    End Function
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs)
        Dim x As Integer = memoryImage.Width
        Dim y As Integer = memoryImage.Height

        ' Multiplying an Integer by 0.75 and storing the result in an Integer rounds to the
        ' nearest whole number. Example: an 800 × 600 capture is drawn 600 × 450, with its
        ' top-left corner at 35, 35.
        x = x * 0.75
        y = y * 0.75

        ' 印刷する画像のサイズを指定
        e.Graphics.DrawImage(memoryImage, 35, 35, x, y)

    End Sub
    Private Sub ButtonPO_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPO.Click
        ' Any error raised while capturing or printing jumps here, and its description is shown
        ' to the user.
        On Error GoTo L0
        PrintForm(Me)
        ' Exit Sub keeps a successful print from falling through to the error message.
        Exit Sub
L0:
        MsgBox(Err.Description)
    End Sub

End Class
