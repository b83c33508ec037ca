Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles fires for changes made in code as well as by the user, so the sum cap below also
    ''' applies when Button1_Click resets the values.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Caps the pair's sum at 34; for example 20 and 20 leave NumericUpDown01 at 14.
        ' NumericUpDown01's Minimum must allow 34 minus NumericUpDown1's largest value, or setting
        ' Value throws.
        If NumericUpDown1.Value + NumericUpDown01.Value >= 34 Then
            ' Setting NumericUpDown01.Value here raises NumericUpDown01_ValueChanged. That handler
            ' finds the sum at exactly 34 and writes back the value the control already holds.
            ' NumericUpDown raises no ValueChanged for an unchanged value, so the exchange ends
            ' after one round.
            NumericUpDown01.Value = 34 - NumericUpDown1.Value
        End If
        ' Refresh invalidates the form and its children and repaints them at once, instead of
        ' waiting for a later paint message, so the new value is shown before this handler
        ' returns.
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown01.ValueChanged
        ' The value just entered is the one pulled back, so in this pair NumericUpDown01 always
        ' gives way to NumericUpDown1.
        If NumericUpDown1.Value + NumericUpDown01.Value >= 34 Then
            ' Example: with NumericUpDown1 at 20, typing 18 into NumericUpDown01 gives 38, which
            ' is at least 34. NumericUpDown01 is set back to 14, and the repeat of this handler
            ' sees exactly 34 again.
            NumericUpDown01.Value = 34 - NumericUpDown1.Value
        End If
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' These slider handlers keep no state of their own. Each one only triggers a repaint, so the
    ''' form is redrawn after the slider moves.
    ''' </summary>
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

    ''' <summary>
    ''' Closing is raised before the form closes and could be cancelled through e.Cancel. This
    ''' handler leaves e.Cancel as it is, so the close goes ahead after one more repaint.
    ''' </summary>
    Private Sub Form9_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Refresh()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The manual is looked up in the executable's folder. Process.Start opens the file with
        ' the program associated with .pdf.
        If System.IO.File.Exists(ManualPath) Then
            System.Diagnostics.Process.Start(ManualPath)
        Else
            ' This runs only when File.Exists returns False for ManualPath. Nothing is opened and
            ' the form stays as it was.
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        End If

    End Sub

    ''' <summary>
    ''' Close raises the Closing event, handled by Form9_Closing, before the form goes away.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so this handler and input to this form wait until versionD is closed.
    ''' </summary>
    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The four notes are joined with vbCr, so each one starts on its own line in the message
        ' box. MsgBoxStyle.Exclamation adds the warning icon.
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" + vbCr + "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" + vbCr + "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" + vbCr + "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub
    '両側検定法のパネル位置
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged

        ' This handler and the next, for TrackBarKagen, each move both panels, so either event
        ' keeps both markers in place.
        Me.Refresh()

        ' The panel's x is 500 plus twice the slider value; for example 40 gives 580. y stays at
        ' 30.
        Me.PanelKagen.Location = New System.Drawing.Point(500 + (TrackBarKagen.Value * 2), 30)

        ' With the 0 to 250 range that the reset uses, the markers span x 500 to 1000.
        ' Button1_Click's value of 250 puts PanelJogen at 500+500 = 1000, the same x the English
        ' layout in switch_Click gives it.
        Me.PanelJogen.Location = New System.Drawing.Point(500 + (TrackBarJogen.Value * 2), 30)
    End Sub

    Private Sub TrackBarKagen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()

        ' The two assignments come in the opposite order to the handler above, which has no effect
        ' because each Location depends only on its own slider. Kagen at the reset value 0 sits at
        ' x 500.
        Me.PanelJogen.Location = New System.Drawing.Point(500 + (TrackBarJogen.Value * 2), 30)
        Me.PanelKagen.Location = New System.Drawing.Point(500 + (TrackBarKagen.Value * 2), 30)

    End Sub

    Private Sub TrackBarJogen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        ' Scroll fires only on user moves. Dragging the upper slider to or below the lower one
        ' drags the lower one along, keeping Kagen at or below Jogen. The assignment raises
        ' ValueChanged but not Scroll, so it does not recurse.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            ' Equality also takes this path. Assigning a TrackBar the value it already holds
            ' raises no ValueChanged, so only a real change of Kagen repaints again.
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        ' Mirror of the rule above: the lower slider pushes the upper one up when it meets or
        ' passes it.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            ' Example: with Jogen at 100, dragging Kagen to 120 sets Jogen to 120 as well, and
            ' both markers move to 500+240 = 740.
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' In this pair and the next, the other control gives way instead. The sum is then exactly
        ' 34, so the re-raised handler assigns the value already held, and the chain stops there.
        If NumericUpDown2.Value + NumericUpDown02.Value >= 34 Then
            ' Example: with NumericUpDown02 at 10, entering 30 in NumericUpDown2 gives 40, so
            ' NumericUpDown02 drops to 34-30 = 4.
            NumericUpDown02.Value = 34 - NumericUpDown2.Value
        End If

        Me.Refresh()
    End Sub
    ''' <summary>
    ''' This applies the same rule as the NumericUpDown2 pair, to NumericUpDown3 and
    ''' NumericUpDown03.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        If NumericUpDown3.Value + NumericUpDown03.Value >= 34 Then
            NumericUpDown03.Value = 34 - NumericUpDown3.Value
        End If
        Me.Refresh()
    End Sub

    Private Sub maejiyuudoUpDown_ValueChanged(sender As Object, e As EventArgs)
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown02.ValueChanged
        If NumericUpDown2.Value + NumericUpDown02.Value >= 34 Then
            ' From this side NumericUpDown2 gives way. In the 2/02 and 3/03 pairs the control not
            ' being edited is the one pulled back, so with NumericUpDown2 at 20, entering 20 here
            ' sets NumericUpDown2 to 14.
            NumericUpDown2.Value = 34 - NumericUpDown02.Value
        End If

        Me.Refresh()
    End Sub

    Private Sub NumericUpDown03_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown03.ValueChanged
        If NumericUpDown3.Value + NumericUpDown03.Value >= 34 Then
            ' This mirrors NumericUpDown02_ValueChanged: an edit here pulls NumericUpDown3 back so
            ' that the pair sums to exactly 34.
            NumericUpDown3.Value = 34 - NumericUpDown03.Value
        End If
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Click fires for user clicks, not when Checked is set in code. Button1_Click and switch_Click
    ''' therefore set the check boxes' Enabled themselves.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        CheckBox4.Enabled = True
        CheckBox5.Enabled = True
        CheckBox6.Enabled = True
    End Sub

    ''' <summary>
    ''' Only Enabled changes here. A prior curve box that was left checked stays checked while it is
    ''' disabled.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        CheckBox4.Enabled = False
        CheckBox5.Enabled = False
        CheckBox6.Enabled = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when RadioButton1 becomes checked and when it becomes unchecked.
    ''' Any change of option that flips RadioButton1 therefore repaints.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    ' 各グラフの表示/非表示はPaintがCheckBox1～6を読む
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Me.Refresh()
    End Sub

    '初期表示
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' HScrollBar1 first: its repaint moves the mean bars' ranges back around 0 before their
        ' values are set.
        HScrollBar1.Value = 0
        ' Setting Checked in code raises CheckedChanged, and so a repaint, but not Click. The
        ' prior check boxes are therefore disabled explicitly below rather than through
        ' RadioButton1_Click.
        RadioButton1.Checked = True
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox4.Enabled = False
        CheckBox5.Enabled = False
        CheckBox6.Enabled = False

        ' Each assignment raises its ValueChanged handler and a repaint. With every value at 2,
        ' each pair sums to 4, far below 34, so the caps leave them alone. A value outside a
        ' control's Minimum to Maximum range would throw ArgumentOutOfRangeException.
        NumericUpDown1.Value = 2
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 2
        NumericUpDown01.Value = 2
        NumericUpDown02.Value = 2
        NumericUpDown03.Value = 2

        maeHeikinBar.Value = 0
        maeHeikinBar2.Value = 0
        maeHeikinBar3.Value = 0
        maeshakuBar.Value = 100
        kansokuheikinBar.Value = 0
        kansokuheikinBar2.Value = 0
        kansokuheikinBar3.Value = 0
        heihouwaBar.Value = 100
        heihouwaBar2.Value = 100
        heihouwaBar3.Value = 100

        ' These assignments do not raise Scroll, so the push rules in the Scroll handlers do not
        ' run. The ValueChanged handlers put PanelJogen at x 1000 and PanelKagen at x 500.
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0
    End Sub

    ''' <summary>
    ''' This captures frm's client area into memoryImage, lets the user pick a printer, and prints
    ''' that one image through PrintDocument1_PrintPage, which reads memoryImage. The image lives
    ''' only for this call and is disposed in the Finally block.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)
        ' The capture is taken before the print dialog opens, so the dialog is not copied into the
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
        ' Attaching pd makes the printer chosen in the dialog go into pd's printer settings.
        pdi.Document = pd

        ' Finally releases the image, the document and the dialog whether printing succeeds, is
        ' cancelled or throws. An exception still reaches the caller, which for ButtonPO_Click is
        ' its On Error handler.
        Try
            If pdi.ShowDialog() = _
                System.Windows.Forms.DialogResult.OK Then
                ' Print raises PrintPage for each page. The handler never sets HasMorePages, so
                ' exactly one page is printed.
                pd.Print()
            End If
        Finally
            ' PrintPage reads memoryImage, so the image can only be disposed here, after Print has
            ' returned.
            memoryImage.Dispose()
            pd.Dispose()
            pdi.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' This copies what the control currently shows on screen into a new bitmap of its client size,
    ''' using a GDI BitBlt between two device contexts. Anything covering the control on screen at
    ''' that moment is copied too. The caller owns the returned bitmap and must dispose it.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As System.Windows.Forms.Control) As Bitmap

        Dim g1 As Graphics = ctrl.CreateGraphics()

        ' Passing g1 gives the bitmap the control's screen resolution. A client area of zero width
        ' or height makes the Bitmap constructor throw ArgumentException.
        Dim img As Bitmap = New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g1)

        Dim g2 As Graphics = Graphics.FromImage(img)

        ' While an HDC is held, its Graphics object cannot be used for drawing, so both are
        ' released right after the copy.
        Dim dc1 As IntPtr = g1.GetHdc()
        Dim dc2 As IntPtr = g2.GetHdc()

        ' SRCCOPY copies the source pixels unchanged. The rectangle starts at 0,0 in both contexts
        ' and covers the whole bitmap.
        BitBlt(dc2, 0, 0, img.Width, img.Height, dc1, 0, 0, SRCCOPY)

        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)

        ' Disposing g2 and g1 leaves img intact, so it can still be returned.
        g2.Dispose()
        g1.Dispose()

        Return img
    End Function
    ''' <summary>
    ''' This draws the captured image once at 35,35 in page units, scaled to three quarters of its
    ''' pixel size.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs)
        Dim x As Integer = memoryImage.Width
        Dim y As Integer = memoryImage.Height

        ' The Double product is converted back to Integer with halves rounded to even. A 1024 by
        ' 768 capture prints as 768 by 576, and a width of 1025 becomes 768.75, which rounds to
        ' 769.
        x = x * 0.75
        y = y * 0.75

        ' 印刷する画像のサイズを指定
        e.Graphics.DrawImage(memoryImage, 35, 35, x, y)

    End Sub
    Private Sub ButtonPO_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPO.Click
        ' Any run-time error in PrintForm, whether from the capture, the dialog or printing, jumps
        ' to L0.
        On Error GoTo L0
        PrintForm(Me)
        ' Exit Sub keeps the normal path from falling through into the error message.
        Exit Sub

L0:
        ' Err.Description holds the message of the error that caused the jump.
        MessageBox.Show(Err.Description)

    End Sub

End Class
