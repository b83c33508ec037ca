''' <summary>
''' Windows Forms window that estimates a log odds ratio from four cell counts (A1, B1, A2, B2),
''' either alone or with four prior counts (A01, B01, A02, B02) added. Every input change calls
''' Refresh, so the Paint handler recomputes means and variances, redraws a red curve (counts plus
''' prior) and a blue curve (prior only) over the range −5 to 5, and sums the probability between
''' two track bars. Track bar values 0–500 map both to pixels 450–950 and to x = 0.02·value − 5, so
''' the curves, markers and interval bounds line up. A second path captures the client area into a
''' bitmap with BitBlt and prints it through a print dialog.
''' </summary>
Public Class FormExtra3
    Inherits System.Windows.Forms.Form
    Public FEX3_form() As FormExtra3

    Dim sampleSu As Long
    ''' <summary>
    ''' The pre* and post* fields hold the mean and variance of the log odds ratio, computed on each
    ''' paint and read later in the same paint for the curves, labels and probability sums.
    ''' </summary>
    Dim bunsan, heikin, prebunsan, prebunsan1, prebunsan2, preheikin, preheikin1, preheikin2, postbunsan, postbunsan1, postbunsan2, postheikin, postheikin1, postheikin2 As Double
    Private myu As Double
    Private g As Double
    Private gg As Double
    Private z As Double
    Private zz As Double
    Private ddd As Double
    Dim a1, b1, a2, b2 As Double
    Dim a01, b01, a02, b02 As Double

    Private Sub FormExtra3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Recomputes everything on each paint. It draws through CreateGraphics rather than e.Graphics,
    ''' and disposes the pens and graphics once drawing is done.
    ''' </summary>
    Private Sub 平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint


        Dim tuika3 As System.Drawing.Graphics
        tuika3 = Me.CreateGraphics()
        Dim Fpen1 As New System.Drawing.Pen(Drawing.Color.Red, 2)
        Dim tuika As System.Drawing.Graphics
        tuika = Me.CreateGraphics()
        Dim Fpen2 As New System.Drawing.Pen(Drawing.Color.Blue, 2)

        If RadioButton1.Checked = True Then
            Fpen2.Width = 0
            NumericUpDownA01.Enabled = False
            NumericUpDownA02.Enabled = False
            NumericUpDownB01.Enabled = False
            NumericUpDownB02.Enabled = False

            LabelPrebunsan.Text = "***"
            LabelPreheikin.Text = "***"


            a1 = NumericUpDownA1.Value
            b1 = NumericUpDownB1.Value
            a2 = NumericUpDownA2.Value
            b2 = NumericUpDownB2.Value
            a01 = 0.5
            b01 = 0.5
            a02 = 0.5
            b02 = 0.5


            LabelA1B1.Text = a1 + b1
            LabelA2B2.Text = a2 + b2
            LabelA1A2.Text = a1 + a2
            LabelB1B2.Text = b1 + b2
            LabelSUM.Text = a1 + b1 + a2 + b2

            LabelA01B01.Text = "***"
            LabelA02B02.Text = "***"
            LabelA01A02.Text = "***"
            LabelB01B02.Text = "***"
            Label0SUM.Text = "***"

            ' Adding 0.5 to each count and 1 in each variance term keeps zero counts from giving
            ' log(0) or dividing by zero. For example, a1=5, b1=3, a2=2, b2=4 gives
            ' log((5.5/3.5)/(2.5/4.5)) ≈ 1.0398 and variance 1/6+1/4+1/3+1/5 ≈ 0.95.
            postheikin = Math.Log(((a1 + 0.5) / (b1 + 0.5)) / ((a2 + 0.5) / (b2 + 0.5)))
            postbunsan = (1 / (a1 + 1)) + (1 / (b1 + 1)) + (1 / (a2 + 1)) + (1 / (b2 + 1))


        End If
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


            LabelA1B1.Text = a1 + b1
            LabelA2B2.Text = a2 + b2
            LabelA1A2.Text = a1 + a2
            LabelB1B2.Text = b1 + b2
            LabelSUM.Text = a1 + b1 + a2 + b2

            LabelA01B01.Text = a01 + b01
            LabelA02B02.Text = a02 + b02
            LabelA01A02.Text = a01 + a02
            LabelB01B02.Text = b01 + b02
            Label0SUM.Text = a01 + b01 + a02 + b02

            ' Prior counts are added cell by cell to the observed counts. The prior-only values
            ' below use the same formulas with only the prior counts.
            postheikin = Math.Log(((a1 + a01 + 0.5) / (b1 + b01 + 0.5)) / ((a2 + a02 + 0.5) / (b2 + b02 + 0.5)))
            postbunsan = (1 / (a1 + a01 + 1)) + (1 / (b1 + b01 + 1)) + (1 / (a2 + a02 + 1)) + (1 / (b2 + b02 + 1))

            preheikin = Math.Log(((a01 + 0.5) / (b01 + 0.5)) / ((a02 + 0.5) / (b02 + 0.5)))
            prebunsan = (1 / (a01 + 1)) + (1 / (b01 + 1)) + (1 / (a02 + 1)) + (1 / (b02 + 1))
            LabelPrebunsan.Text = Math.Round(prebunsan, 4)
            LabelPreheikin.Text = Math.Round(preheikin, 4)
        End If
        ' In mode 1 the prior mean and variance are not recomputed, so they keep whatever the last
        ' mode 2 paint left in them.
        LabelJigobunsan.Text = Math.Round(postbunsan, 4)
        LabelJigoheikin.Text = Math.Round(postheikin, 4)

        Dim i, j As Integer
        Dim wb(500) As Integer
        Dim hb(500) As Double
        Dim hj(500) As Integer
        Dim 分母 As Double
        Dim wb0(500) As Integer
        Dim hb0(500) As Double
        Dim hj0(500) As Integer
        Dim 分母0 As Double
        分母 = 1
        分母0 = 1

        For i = 0 To 500
            wb(i) = i + 450
            ' Normal density of the current mean and variance at x = 0.02·i − 5, so i=0 is −5,
            ' i=250 is 0 and i=500 is 5. The curve's peak height is the density at the mean,
            ' (1/(2π·var))^0.5. With all counts 5, var = 4/6 ≈ 0.667 and the peak is ≈ 0.4886.
            hb(i) = (1 / (2 * Math.PI * postbunsan)) ^ 0.5 * Math.Exp(-1 * (postheikin - ((0.02 * i) - 5)) * (postheikin - ((0.02 * i) - 5)) / (2 * postbunsan))
            分母 = (1 / (2 * Math.PI * postbunsan)) ^ 0.5
            wb0(i) = i + 450
            hb0(i) = (1 / (2 * Math.PI * prebunsan)) ^ 0.5 * Math.Exp(-1 * (preheikin - ((0.02 * i) - 5)) * (preheikin - ((0.02 * i) - 5)) / (2 * prebunsan))
            分母0 = (1 / (2 * Math.PI * prebunsan)) ^ 0.5

            ' In mode 1 the prior curve is zeroed, and the posterior peak is used for both curves
            ' so that the scaling below always follows the posterior.
            If RadioButton1.Checked = True Then
                分母0 = 分母
                hb0(i) = 0
            End If
        Next i

        For i = 0 To 500
            ' Both curves share one scale: the taller peak maps to 250. A point at that peak gives
            ' round(250)+50 = 300, so y = 350−300 = 50. A density of 0 gives y = 300. This keeps
            ' the relative heights of the two curves.
            If (分母 > 分母0) Then '事後分布の分散が事前分布の分散より小さい場合
                hj(i) = Math.Round(hb(i) / 分母 * 250) + 50
                hj(i) = 350 - hj(i)

                hj0(i) = Math.Round(hb0(i) / 分母 * 250) + 50
                hj0(i) = 350 - hj0(i)

            Else '事後分布の分散が事前分布の分散以上の場合
                hj(i) = Math.Round(hb(i) / 分母0 * 250) + 50
                hj(i) = 350 - hj(i)

                hj0(i) = Math.Round(hb0(i) / 分母0 * 250) + 50
                hj0(i) = 350 - hj0(i)

            End If
            ' Plots each sample as a one-pixel segment. The next loop joins neighbours i and i+1
            ' with 500 segments.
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


        LabelKakushin.Text = LabelJigoheikin.Text
        ' Half-width of the 95% interval, 1.96·sd, centred on the posterior mean shown in
        ' LabelKakushin. With all counts 5 it is 1.96·0.8165 ≈ 1.6003.
        LabelKakushin2.Text = Math.Round(postbunsan ^ 0.5 * 1.96, 4)

        ' Track bar value v maps to x = 0.02·v − 5, for example 0 → −5, 250 → 0, 500 → 5. This is
        ' the same grid the curves use.
        LabelJogen.Text = Math.Round(TrackBarJogen.Value * 0.02 - 5, 3)
        LabelKagen.Text = Math.Round(TrackBarKagen.Value * 0.02 - 5, 3)

        Label200.Text = Math.Round(TrackBarJogen.Value * 0.02 - 5, 3)
        Label201.Text = Math.Round(TrackBarKagen.Value * 0.02 - 5, 3)

        Label202.Text = Math.Round(TrackBarJogen.Value * 0.02 - 5, 3)
        Label203.Text = Math.Round(TrackBarKagen.Value * 0.02 - 5, 3)
        Dim k As Integer
        Dim Seigun As Double = 0
        Dim Seigun0 As Double = 0
        ' Rectangle-rule sum of density × 0.02 over the inclusive range from the lower bar to the
        ' upper bar. If the bars are equal it adds a single 0.02-wide strip.
        For k = TrackBarKagen.Value To TrackBarJogen.Value
            Seigun = Seigun + 0.02 * ((1 / (2 * Math.PI * postbunsan)) ^ 0.5 * Math.Exp(-1 * (postheikin - ((0.02 * k) - 5)) * (postheikin - ((0.02 * k) - 5)) / (2 * postbunsan)))
            Seigun0 = Seigun0 + 0.02 * ((1 / (2 * Math.PI * prebunsan)) ^ 0.5 * Math.Exp(-1 * (preheikin - ((0.02 * k) - 5)) * (preheikin - ((0.02 * k) - 5)) / (2 * prebunsan)))
        Next k

        Labelpost.Text = Math.Round(Seigun, 4)
        probValue.Text = Math.Round(Seigun0, 4)
        ' The prior-only probability has no meaning in mode 1, so it is hidden.
        If RadioButton1.Checked = True Then
            probValue.Text = "***"
        End If

        gg = (2 * Math.PI) ^ 0.5 * Math.Exp(-g) * g ^ g
        zz = (2 * Math.PI) ^ 0.5 * Math.Exp(-g) * z ^ z
        ddd = (2 * Math.PI) ^ 0.5 * Math.Exp(-g - z) * (z + g) ^ (z + g)


    End Sub
    Private Sub FormExtra3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The manual is looked up in the program's folder.
        If Not System.IO.File.Exists(ManualPath) Then
            MessageBox.Show( _
                        "正しくインストールされてないか、または誤って削除された可能性があります", _
                        "ファイルが見つかりません")
        Else
            System.Diagnostics.Process.Start(ManualPath)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & Chr(13) & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & Chr(13) & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & Chr(13) & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Refresh()

    End Sub

    ''' <summary>
    ''' It moves both markers to x = 450 + value so they
    ''' line up with the plotted log odds.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Refresh()
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value, 50)
    End Sub

    ''' <summary>
    ''' Moves both markers, because a Scroll handler may have changed the other bar in the same
    ''' move.
    ''' </summary>
    Private Sub TrackBarKagen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Refresh()

        PanelJogen.Location = New Point(450 + TrackBarJogen.Value, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value, 50)

    End Sub

    Private Sub TrackBarJogen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        ' Keeps lower ≤ upper: dragging the upper bar to or below the lower bar pushes the lower
        ' one along. Setting the value raises that bar's ValueChanged, which repaints.
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub
    Private Sub TrackBarKagen_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub


    Private Sub NumericUpDownB1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownB1.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDownA1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownA1.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDownB2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownB2.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDownA2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownA2.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDownA02_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownA02.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDownB02_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownB02.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDownA01_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownA01.ValueChanged
        Refresh()
    End Sub

    Private Sub NumericUpDownB01_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownB01.ValueChanged
        Refresh()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Refresh()
    End Sub

 
    ''' <summary>
    ''' Resets to mode 1 with all counts 5 and the full −5..5 range. Each assignment raises its
    ''' change handler and a repaint, and the track bar values set last trigger the final repaint.
    ''' The label texts match the bar values 500 and 0.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        RadioButton1.Checked = True
        NumericUpDownA1.Value = 5
        NumericUpDownB1.Value = 5
        NumericUpDownA2.Value = 5
        NumericUpDownB2.Value = 5
        NumericUpDownA01.Value = 5
        NumericUpDownB01.Value = 5
        NumericUpDownA02.Value = 5
        NumericUpDownB02.Value = 5
        LabelKagen.Text = -5
        LabelJogen.Text = 5
        probValue.Text = "***"
        Labelpost.Text = 1

        Label200.Text = 5
        Label201.Text = -5
        Label202.Text = 5
        Label203.Text = -5

        TrackBarJogen.Value = 500
        TrackBarKagen.Value = 0
    End Sub

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean

    ''' <summary>
    ''' Raster operation that copies source pixels unchanged into the destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    ''' <summary>
    ''' Shared between PrintForm and PrintDocument1_PrintPage: it is set before printing, read
    ''' during pd.Print(), and disposed afterwards.
    ''' </summary>
    Private memoryImage As Bitmap

    Public Sub PrintForm(ByVal frm As Form)

        'イメージを取得
        memoryImage = CaptureControl(frm)


        'PrintDocument作製
        Dim pd As New System.Drawing.Printing.PrintDocument()
        '印刷時にPrintPageイベントを発生させる
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage

        Dim pdlg As New PrintDialog()
        pdlg.Document = pd
        ' The page handler draws memoryImage, so printing has to happen here, before the disposal
        ' below.
        If pdlg.ShowDialog() = DialogResult.OK Then
            '印刷
            pd.Print()
        End If

        'リソースを解放する
        memoryImage.Dispose()
        pd.Dispose()
        pdlg.Dispose()
    End Sub


    ''' <summary>
    ''' Copies the pixels currently shown in the control's client area into a new bitmap of the same
    ''' size. The caller owns the returned bitmap.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのイメージを作成する
        'Controlのグラフィックスオブジェクトの取得
        Dim g_ctrl As Graphics = ctrl.CreateGraphics()
        'ビットマップオブジェクトの作成
        Dim bmp As Bitmap = New Bitmap( _
            ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, g_ctrl)

        '描画先とするImageオブジェクトを作成する
        Dim g_memory As Graphics = System.Drawing.Graphics.FromImage(bmp)

        'Graphicsオブジェクトのハンドルを取得
        Dim dc_ctrl As IntPtr = g_ctrl.GetHdc()
        ' While the HDCs are held, the Graphics objects cannot be used for GDI+ drawing. They are
        ' released before Dispose.
        Dim dc_memory As IntPtr = g_memory.GetHdc()
        'ControlをImageオブジェクトにコピーする
        BitBlt( _
            dc_memory, _
            0, 0, _
            bmp.Width, bmp.Height, _
            dc_ctrl, _
            0, 0, _
            SRCCOPY)

        'リソースを解放する
        g_ctrl.ReleaseHdc(dc_ctrl)
        g_memory.ReleaseHdc(dc_memory)
        g_memory.Dispose()
        g_ctrl.Dispose()

        Return bmp
    End Function

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '印刷イメージの幅と高さを取得
        Dim w As Integer = memoryImage.Width
        Dim h As Integer = memoryImage.Height

        ' Prints at 75% size, so an 800×600 capture becomes 600×450, drawn with its top-left
        ' corner at (35, 35).
        w = CInt(w * 0.75)
        h = CInt(h * 0.75)


        '印刷する
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub

    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any error in capture or printing ends the handler with a message.
        On Error GoTo L0

        PrintForm(Me)
        Exit Sub

' Reached on an error in capture or printing. Disposing memoryImage here frees the bitmap if the
' failure came before PrintForm's own cleanup.
L0:
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        MsgBox("印刷できませんでした。" & Chr(13) & Err.Description, MsgBoxStyle.Exclamation)

    End Sub

End Class
