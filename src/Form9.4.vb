Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Caps the pair's sum at 34; for example 20 and 20 leave NumericUpDown01 at 14.
        ' NumericUpDown01's Minimum must allow 34 minus NumericUpDown1's largest value, or setting
        ' Value throws.
        If NumericUpDown1.Value + NumericUpDown01.Value >= 34 Then
            NumericUpDown01.Value = 34 - NumericUpDown1.Value
        End If
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown01.ValueChanged
        ' The value just entered is the one pulled back, so in this pair NumericUpDown01 always
        ' gives way to NumericUpDown1.
        If NumericUpDown1.Value + NumericUpDown01.Value >= 34 Then
            NumericUpDown01.Value = 34 - NumericUpDown1.Value
        End If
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

    Private Sub Sagyo_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Refresh()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The relative path resolves against the current working directory, not necessarily the
        ' executable's folder. Process.Start opens the file with the program associated with .pdf.
        If System.IO.File.Exists("BIT_manual.pdf") Then
            System.Diagnostics.Process.Start("BIT_manual.pdf")
        Else
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub ButtonVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" + vbCr + "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" + vbCr + "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" + vbCr + "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub
    '両側検定法のパネル位置
    Private Sub TrackBarKagen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged

        ' Wired to TrackBarJogen despite its name, and the next handler to TrackBarKagen. Each one
        ' moves both panels, so either event keeps both markers in place.
        Me.Refresh()

        ' The panel's x is 500 plus twice the slider value; for example 40 gives 580. y stays at
        ' 30.
        Me.PanelKagen.Location = New System.Drawing.Point(500 + (TrackBarKagen.Value * 2), 30)

        Me.PanelJogen.Location = New System.Drawing.Point(500 + (TrackBarJogen.Value * 2), 30)
    End Sub

    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()

        Me.PanelJogen.Location = New System.Drawing.Point(500 + (TrackBarJogen.Value * 2), 30)
        Me.PanelKagen.Location = New System.Drawing.Point(500 + (TrackBarKagen.Value * 2), 30)

    End Sub

    Private Sub TrackBarJogen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        ' Scroll fires only on user moves. Dragging the upper slider to or below the lower one
        ' drags the lower one along, keeping Kagen at or below Jogen. The assignment raises
        ' ValueChanged but not Scroll, so it does not recurse.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    Private Sub TrackBarKagen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        ' Mirror of the rule above: the lower slider pushes the upper one up when it meets or
        ' passes it.
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub

    Private Sub kansokuheikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kansokuheikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heihouwaBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeHeikinBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' In this pair and the next, the other control gives way instead. The sum is then exactly
        ' 34, so the re-raised handler assigns the value already held, and the chain stops there.
        If NumericUpDown2.Value + NumericUpDown02.Value >= 34 Then
            NumericUpDown02.Value = 34 - NumericUpDown2.Value
        End If

        Me.Refresh()
    End Sub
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
            NumericUpDown2.Value = 34 - NumericUpDown02.Value
        End If

        Me.Refresh()
    End Sub

    Private Sub NumericUpDown03_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown03.ValueChanged
        If NumericUpDown3.Value + NumericUpDown03.Value >= 34 Then
            NumericUpDown3.Value = 34 - NumericUpDown03.Value
        End If
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        CheckBox4.Enabled = True
        CheckBox5.Enabled = True
        CheckBox6.Enabled = True
    End Sub

End Class
