' Draws, in the form's own Paint handler, a density of inverse-gamma form with shape jiyuDo/2 and
' scale shakudo/2, where jiyuDo is the NumericUpDown2 value minus 2. It also estimates, by a
' rectangle sum, the probability below an upper limit chosen on TrackBarJogen. The value-change
' handlers call Refresh, which runs Paint at once. Paint then rereads the controls, recomputes the
' shared fields sc, maxY1, X1, yY1 and Y1, and redraws. Printing copies the form's client area
' into memoryImage, which the PrintPage handler draws and PrintForm then disposes.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Public Class Form22
    Public F14_form() As Form14
    ''' <summary>
    ''' Degrees of freedom, set in Paint to the NumericUpDown2 value minus 2. It both indexes gmA
    ''' and sets the curve's shape, so it must stay within 0 to 30, the table's index range.
    ''' </summary>
    Dim jiyuDo As Long
    Dim hehoWa As Double
    Dim hehoWa2 As Double
    Dim sampleSu As Long
    Dim bunsan As Double
    Dim heikin As Double
    Dim myu As Double
    ''' <summary>
    ''' Divisors indexed 0 to 30 by jiyuDo. In Paint's density formula, gmA(jiyuDo) stands where the
    ''' inverse-gamma density has Γ(jiyuDo/2).
    ''' </summary>
    Dim gmA() As Double = {1, 1.772453851, 1, 0.886226925, 1, 1.329340388, 2, 3.32335097, 6, 11.63172839, 24, 52.34277778, 120, 287.8852778, 720, 1871.254305, 5040, 14034.40729, 40320, 119292.462, 362880, 1133278.389, 3628800, 11899423.08, 39916800, 136843365.4, 479001600, 1710542068, 6227020800, 23092317917, 87178291200}
#Region "Form_Load"
    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region
#Region "Form_Paint"
    Dim maeshakudo As Long
    Dim maeshakudo2 As Long
    ''' <summary>
    ''' Scale parameter read from keisanBar1; the curve's mode lies at shakudo/(jiyuDo+2).
    ''' </summary>
    Dim shakudo As Double
    Dim shakudo2 As Double
    Dim maejiyuDo As Long
    Dim i As Integer
    ''' <summary>
    ''' Plot arrays shared by the Paint loops. Index i from 1 to 250 stands for x = sc*i, drawn at
    ''' pixel column 450+2i. Index 0 is the origin, whose density is never set and stays zero.
    ''' </summary>
    Dim X1(250) As Integer
    Dim yY1(250) As Double
    Dim Y1(250) As Integer
    Dim maxY1 As Double
    Dim yY2(250) As Double
    Dim Y2(250) As Integer
    Dim maxY2 As Double
    Dim preyY1(250) As Double
    Dim preY1(250) As Integer
    Dim premaxY1 As Double
    Dim preyY2(250) As Double
    Dim preY2(250) As Integer
    Dim premaxY2 As Double
    Dim maxY As Double
    ''' <summary>
    ''' Horizontal units per sample, chosen from yokoScaleBar positions 0 to 7; any other position
    ''' keeps the previous value.
    ''' </summary>
    Dim sc As Double
    Dim sci As Integer
    Dim daii As Integer
    Dim preheikin As Double
    Dim preheikin2 As Double
    Dim kansokuheikin As Double
    Dim kansokuheikin2 As Double
    Dim n As Integer

    Private Sub 分散推測_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim g As Graphics = Me.CreateGraphics()
        Dim pen As Pen = New Pen(Color.Red, 1)

        LabelbunsanX.Text = XheihouwaBar.Value
        LabelkyoBunsan.Text = KyoBunsanBar.Value

        ' Same position-to-scale table as in the two ValueChanged handlers. Position 3 gives 0.08,
        ' so the 250 samples span x from 0.08 to 20.
        sci = yokoScaleBar.Value
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2
        If sci = 7 Then sc = 4

        ' Axis labels for the right end and the middle of the plot; with sc 0.08 they read 20 and
        ' 10.
        LabelSaidai.Text = sc * 250
        LabelHanbun.Text = sc * 125
        jiyuDo = NumericUpDown2.Value - 2

        ' With the reset values (keisanBar1 10, KyoBunsanBar 100, XheihouwaBar 1) this gives 10 +
        ' 100*100/1 = 10010.
        LabelbunsanY.Text = Math.Round(keisanBar1.Value + (KyoBunsanBar.Value * KyoBunsanBar.Value / XheihouwaBar.Value), 1)
        shakudo = keisanBar1.Value
        keisanLabel.Text = keisanBar1.Value
        n = NumericUpDown2.Value


        LabelJigoshaku1.Text = shakudo
        LabelJigojiyudo1.Text = jiyuDo

        ' Samples the density at x = sc*i. maxY1 does not depend on i: it is the density at the
        ' mode shakudo/(jiyuDo+2), used below to scale the peak to 250 pixels.
        For i = 1 To 250
            X1(i) = 2 * i + 450
            yY1(i) = (1 / gmA(jiyuDo) * (shakudo / 2) ^ (jiyuDo / 2) * (sc * i) ^ (-1 * jiyuDo / 2 - 1)) * Math.Exp(-1 * (shakudo / (2 * sc * i)))
            maxY1 = (1 / gmA(jiyuDo) * (shakudo / 2) ^ (jiyuDo / 2) * (shakudo / (jiyuDo + 2)) ^ (-1 * jiyuDo / 2 - 1)) * Math.Exp(-1 * (shakudo / (2 * shakudo / (jiyuDo + 2))))
            ' If the mode rounds to sample 0, it falls before the first plotted sample, so the
            ' first sample is raised to the peak height. With shakudo 10, jiyuDo 1 and sc 0.08,
            ' the mode is 3.33, which is sample 42, so this branch is skipped.
            If CInt(shakudo / (jiyuDo + 2) / sc) = 0 Then
                yY1(1) = maxY1
            End If
        Next
        For i = 0 To 250
            X1(0) = 450
            ' Heights before flipping: 50 means zero density and 300 the peak. The probability sum
            ' below needs this unflipped form, so it must run before the drawing loop flips Y1.
            Y1(i) = CInt(yY1(i) / maxY1 * 250) + 50
        Next
        ' The warning shows only when the curve sits on the baseline at both sample 80 and sample
        ' 170. Mixed cases leave the label as it was.
        If Y1(80) <= 50 And Y1(170) <= 50 Then
            ChuiLabel.Visible = True
        End If
        If Y1(80) > 50 And Y1(170) > 50 Then
            ChuiLabel.Visible = False
        End If
        Dim probValue2 As Double = 0
        Dim probValue3 As Double = 0
        Dim y As Integer
        ' Rectangle sum of the density from x = 0 to TrackBarJogen.Value*sc. Dividing each pixel
        ' height by 250 and multiplying by maxY1 restores the density, and multiplying by the
        ' width sc gives the area. TrackBarJogen.Value must not exceed 250, Y1's top index. At
        ' value 0 the sum is only the origin's zero height, so the result is 0.
        For y = 0 To TrackBarJogen.Value
            probValue2 = probValue2 + Y2(y) - 50
            probValue3 = probValue3 + Y1(y) - 50
        Next
        probValue2 = probValue2 / 250 * maxY1 * sc
        probValue3 = probValue3 / 250 * maxY1 * sc
        ' Pixel rounding can push the sum above 1, so it is capped there.
        If probValue2 >= 1 Then
            probValue2 = 1
        End If
        If probValue3 >= 1 Then
            probValue3 = 1
        End If

        probValue.Text = Math.Round(probValue3, 4)

        For i = 0 To 250
            X1(0) = 450
            ' Subtracting from 350 converts to screen coordinates, where y grows downward: the
            ' baseline lands at 300 and the peak at 50.
            Y2(i) = CInt(yY2(i) / maxY1 * 250) + 50
            Y2(i) = 350 - Y2(i)
            Y1(i) = CInt(yY1(i) / maxY1 * 250) + 50
            Y1(i) = 350 - Y1(i)
            g.DrawLine(pen, X1(i), Y1(i), X1(i), Y1(i))
        Next

        ' Joins consecutive samples into one polyline running from column 450 to 950.
        For i = 0 To 249
            g.DrawLine(pen, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
        Next
        pen.Dispose()
        g.Dispose()
    End Sub
#End Region
#Region "NumericUpDown2_ValueChanged"
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Refresh repaints synchronously, so the curve and labels follow the new sample count at
        ' once.
        Me.Refresh()
    End Sub
#End Region
#Region "NumericUpDown1_ValueChanged"
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region
#Region "yokoScaleBar_ValueChanged"
    Private Sub yokoScaleBar_ValueChanged(sender As Object, e As EventArgs) Handles yokoScaleBar.ValueChanged
        ' Refresh first redraws with the new scale. The table below then feeds the limit labels,
        ' which convert the limit position to x units: position 50 with sc 0.08 reads 4.
        Me.Refresh()

        sci = yokoScaleBar.Value
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4

        If sci = 6 Then sc = 2
        If sci = 7 Then sc = 4
        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc
    End Sub
#End Region
#Region "Form22_Closing"
    Private Sub Form22_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub
#End Region
#Region "説明書"
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The manual is looked up in the program's folder.
        If System.IO.File.Exists(ManualPath) = False Then
            MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります",
                "ファイルが見つかりません")
            Return
        End If
        ' Opens the file with the application the shell associates with it.
        System.Diagnostics.Process.Start(ManualPath)
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shows the dialog modally, so this handler waits until it closes.
        versionD.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The message warns that the vertical axis is rescaled to a fixed height and that the
        ' probability comes from a rectangle sum, as Paint computes it.
        MsgBox("事後確率グラフの縦軸方向は適当な縮尺を用い高さを一定に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率計算は区分求積法を用いておりますので、グラフ曲線の形によっては実際の値と異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)
    End Sub
#End Region
#Region "TrackBarJogen_ValueChanged"
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()

        ' Moves the marker to column 450 + 2*value, the same column as X1(value), so it lines up
        ' with the end of the probability sum.
        PanelJogen.Location = New System.Drawing.Point(450 + TrackBarJogen.Value * 2, 50)

        sci = yokoScaleBar.Value
        If sci = 0 Then sc = 0.004
        If sci = 1 Then sc = 0.02
        If sci = 2 Then sc = 0.04
        If sci = 3 Then sc = 0.08
        If sci = 4 Then sc = 0.2
        If sci = 5 Then sc = 0.4
        If sci = 6 Then sc = 2
        If sci = 7 Then sc = 4

        LabelJogen.Text = TrackBarJogen.Value * sc
        Label201.Text = TrackBarJogen.Value * sc

    End Sub
#End Region
#Region "heihouwaBar_ValueChanged"
    Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XheihouwaBar.ValueChanged
        Me.Refresh()

    End Sub
#End Region
#Region "heihouwaBar2_ValueChanged"
    Private Sub heihouwaBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region

#Region "maeshakuBar_ValueChanged"
    Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region
#Region "maeshakuBar2_ValueChanged"
    Private Sub maeshakuBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region

#Region "RadioButton1_CheckedChanged"
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region
#Region "RadioButton2_CheckedChanged"
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region

#Region "kansokuheikinBar2_ValueChanged"
    Private Sub kansokuheikinBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region
#Region "kansokuheikinBar_ValueChanged"
    Private Sub kansokuheikinBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region
#Region "maeHeikinBar_ValueChanged"
    Private Sub maeHeikinBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region
#Region "maeHeikinBar2_ValueChanged"
    Private Sub maeHeikinBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region
#Region "KyoBunsanBar_ValueChanged"
    Private Sub KyoBunsanBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KyoBunsanBar.ValueChanged
        Me.Refresh()

    End Sub
#End Region
#Region "keisanBar1_ValueChanged"
    Private Sub keisanBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keisanBar1.ValueChanged
        Me.Refresh()

    End Sub
#End Region

#Region "印刷"
    ''' <summary>
    ''' GDI block copy that CaptureControl uses to copy the form's screen pixels into a bitmap.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
    ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
    ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Raster operation that copies source pixels unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' Holds the captured image from CaptureControl until the PrintPage handler draws it.
    ''' </summary>
    Private memoryImage As Bitmap

    'フォーム全体を印刷する際に、使われるプロシージャ
    Public Sub PrintForm(ByVal frm As Form)
        'フォーム全体のイメージを取得する
        memoryImage = CaptureControl(frm)
        'PrintDocumentオブジェクトを作成する
        Dim pd As New System.Drawing.Printing.PrintDocument()
        'PrintPageイベントハンドラを追加する
        AddHandler pd.PrintPage, New System.Drawing.Printing.PrintPageEventHandler(AddressOf PrintDocument1_PrintPage)
        'PrintDialogクラスを作成する
        Dim pdi As New PrintDialog()
        'ドキュメントを設定する
        pdi.Document = pd
        ' The image was captured before the dialog opened, so the dialog is not in it. pd.Print
        ' raises PrintPage before returning, so memoryImage is still alive while drawn. It is
        ' disposed in Finally whether printing was cancelled, done or failed.
        Try
            '印刷可能か調べ、可能なら印刷する
            If pdi.ShowDialog() = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            '後始末
            memoryImage.Dispose()
            pd.Dispose()
            pdi.Dispose()
        End Try

    End Sub

    'フォーム全体のイメージを取得するCaptureControlプロシージャ
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'Graphicsオブジェクトを取得しHDCを取得する
        Dim g As Graphics = ctrl.CreateGraphics()
        'ビットマップを作成する
        Dim bmp As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        'Graphicsオブジェクトを作成する
        Dim bmpg As Graphics = Graphics.FromImage(bmp)
        'ビットマップのHDCを取得する
        Dim hDC1 As IntPtr = g.GetHdc()
        ' Both device contexts stay locked until released below. The Graphics objects must not
        ' draw while the contexts are held, and they are released before disposal.
        Dim hDC2 As IntPtr = bmpg.GetHdc()
        'Bitblitを使用する
        BitBlt(hDC2, 0, 0, bmp.Width, bmp.Height, _
               hDC1, 0, 0, SRCCOPY)
        'HDCを解放する
        g.ReleaseHdc(hDC1)
        bmpg.ReleaseHdc(hDC2)
        bmpg.Dispose()
        g.Dispose()
        ' The caller owns the returned bitmap and must dispose it.
        Return bmp
    End Function

    'イメージを印刷するPrintPageイベントハンドラ
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '印刷する領域の大きさを取得する
        Dim x As Integer = memoryImage.Width
        Dim y As Integer = memoryImage.Height
        '縮尺率
        x = x * 0.75
        ' Shrinks the image to three quarters. Assigning a Double to an Integer rounds, so 801
        ' pixels become 601. The image is drawn 35 units in from the page's top-left corner.
        y = y * 0.75
        '印刷する
        e.Graphics.DrawImage(memoryImage, 35, 35, x, y)
    End Sub
    'ボタンをクリックしたときに印刷する

    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click

        'エラー処理
        On Error GoTo L0
        '印刷
        PrintForm(Me)
        ' Exit Sub keeps the normal path from falling into the error handler.
        Exit Sub

L0:
        ' Any error raised while capturing or printing lands here, and only its description is
        ' shown.
        MessageBox.Show(Err.Description)

    End Sub


    Private Sub ButtonReSet_Click(sender As Object, e As EventArgs) Handles ButtonReSet.Click
        ' Setting each control value below raises its ValueChanged handler when the value changes.
        ' Those handlers repaint and rewrite the labels with the same values as set here.
        ' NumericUpDown2 at 3 gives jiyuDo 1, and yokoScaleBar at 3 gives sc 0.08.
        Me.Refresh()
        LabelkyoBunsan.Text = 100
        LabelbunsanX.Text = 1
        keisanLabel.Text = 10
        LabelJogen.Text = 0
        TrackBarJogen.Value = 0
        NumericUpDown2.Value = 3
        keisanBar1.Value = 10
        yokoScaleBar.Value = 3
        KyoBunsanBar.Value = 100
        XheihouwaBar.Value = 1

    End Sub

#End Region
End Class
