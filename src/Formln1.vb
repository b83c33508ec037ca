' Computes a curve over the integers 1 to 10000, draws its first 500 points on the form, and
' reports what share of the curve's summed height lies between two range sliders. The curve comes
' from a sample count n and two sliders that set SS and z, which also feed three log-normal
' summary labels. The SS and z sliders, the sample-count box and both range sliders call Refresh.
' Each Refresh runs the Paint handler, which recomputes the labels, the curve and the share from
' scratch, overwriting the shared fields n, SS, z and c. The range markers are panels placed at
' the same 450-pixel x offset as the curve. A print button copies the client area into a bitmap
' with a GDI copy and prints it at three-quarter size.
Imports System.Drawing.Printing 'システム名前空間を宣言
Public Class Formln1
    ' グローバル変数はここに記載します

    Dim sampleSu As Long '  サンプル数
    Dim bunsan As Double
    Dim heikin As Double
    Dim prebunsan As Double
    Dim preheikin As Double
    Dim postbunsan As Double
    Dim postheikin As Double

    ''' <summary>
    ''' Indexed directly by the sample count n in the Paint handler. It has 34 entries, so n must
    ''' stay between 0 and 33.
    ''' </summary>
    Dim gmA() As Double = { _
1, 1.772453851, 1, 0.886226925, 1, 1.329340388, 2, 3.32335097, _
6, 11.63172839, 24, 52.34277778, 120, 287.8852778, 720, 1871.254305, _
5040, 14034.40729, 40320, 119292.462, 362880, 1133278.389, 3628800, 11899423.08, _
39916800, 136843365.4, 479001600, 1710542068.0, 6227020800.0, 23092317917.0, 87178291200.0, 334839000000.0, _
1.30767E+12, 5.19E+12}

    Dim gmGM() As Double = { _
1, 0.564189583, 0.886226925, 1.128379167, 1.329340388, 1.504505556, 1.661675485, 1.805406667, _
1.938621399, 2.063321906, 2.180949074, 2.292579895, 2.399043982, 2.500996249, 2.598964314, 2.693380576, _
2.784604622, 2.872939281, 2.958642411, 3.041935709, 3.123011433, 3.202037589, 3.279162005, 3.354515569, _
3.428214823, 3.500364072, 3.571057108, 3.640378635, 3.708405458, 3.775207473, 3.84084851, 3.905387042, _
3.968876794, 4.031367269, 4.092904194, 4.153529913, 4.213283729, 4.272202196, 4.330319388, 4.387667121, _
4.444275161, 4.500171406, 4.55538204, 4.609931684, 4.663843517, 4.717139398, 4.769839961, 4.821964717, _
4.873532134, 4.924559711, 4.975064054, 5.02506093, 5.074565335, 5.123591537, 5.172153129, 5.220263075, _
5.267933743, 5.315176949, 5.362003988, 5.408425667, 5.454452333, 5.500093899, 5.545359872, 5.590259373, _
5.63480116, 5.678993649, 5.722844928, 5.766362782, 5.8095547, 5.852427898, 5.894989328, 5.937245693, _
5.979203461, 6.020868872, 6.062247954, 6.103346528, 6.144170223, 6.184724482, 6.225014568, 6.265045579, _
6.304822447, 6.344349953, 6.383632728, 6.422675261, 6.461481908, 6.500056891, 6.538404311, 6.576528149, _
6.614432268, 6.652120426, 6.689596271, 6.726863352, 6.763925119, 6.800784928, 6.837446044, 6.873911647, _
6.910184832, 6.946268612, 6.982165924, 7.017879629, 7.053412515}

    Dim myu As Double

    ''' <summary>
    ''' n is reloaded from NumericUpDown100 at the start of every paint and drives both the table
    ''' lookup and the exponent of the curve.
    ''' </summary>
    Dim n, nn, aaa As Integer ' サンプル数

    ' 要素大きさを表す変数を定義・初期化

    Dim SS As Double ' 要素大きさ名
    Dim z As Double ' 要素大きさ名
    Dim a As Double ' 累乗
    Dim aa, K As Double
    ''' <summary>
    ''' Scale factor of the curve, recomputed from n and SS on each paint before the bin loop reads
    ''' it.
    ''' </summary>
    Dim c As Double

    ' 変数値の算出式に現れる定数を定義・初期化

    Dim m As Integer ' 定数名
    Dim L As Integer ' 定数名

    Private Sub Formln1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub 平均推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' 変数値をユーザーの入力状況から取得・設定

        n = NumericUpDown100.Value ' サンプル数

        ' Slider values are hundredths, so at the reset value 100 both SS and z are 1.
        SS = TrackBar1.Value / 100
        LabelV.Text = SS
        z = TrackBar2.Value / 100 '要素大きさを表す変数に値を設定

        LabelH.Text = z
        ' Taking z as the mean and SS as the variance of a logarithm, these three labels show the
        ' median, mean and variance of the matching log-normal distribution. For SS = 1 and z = 1
        ' they read about 2.718, 4.482 and 34.51.
        Label4.Text = Math.E ^ z
        Labelheikin.Text = Math.E ^ (z + 0.5 * SS)
        Labelbunsan.Text = Math.E ^ (2 * z + SS) * (Math.E ^ SS - 1)

        ' The curve is drawn through Graphics objects from CreateGraphics, which are disposed with
        ' the pens once drawing ends.
        Dim G As Graphics
        G = CreateGraphics() '描画先とするグラフィックスオブジェクト
        Dim P As Pen
        P = New Pen(Color.Red, 1)   'ペンのオブジェクト
        Dim g2 As Graphics
        g2 = CreateGraphics() '描画先とするグラフィックスオブジェクト
        Dim P2 As Pen
        P2 = New Pen(Color.Blue, 1)   'ペンのオブジェクト

        Dim i As Integer
        ' Index i stands for the value i: PreHis holds the curve height, PreHis2 the x pixel and
        ' postHis2 the y pixel. The size of 10001 makes index 10000 valid.
        Dim PreHis2(10000) As Integer
        Dim PreHis(10000) As Double
        Dim postHis2(10000) As Integer

        ' Example for n = 5 and SS = 1: (4 * 1 / 2) ^ 2.5 is about 5.657, and with gmA(5) about
        ' 1.329 the factor c comes to about 6.0. With n = 1 the base is 0, so c and every bin
        ' become 0.
        c = gmA(n) * 0.7978845608028654 * (((n - 1) * SS / 2) ^ (n / 2))

        Dim PreHisMax As Double = 0

        PreHis(0) = 0
        PreHis2(0) = 0 + 450
        Dim PriorCount As Double = 0
        ' All 10000 bins are computed even though only the first 500 are drawn, because the
        ' maximum and PriorCount cover the full range.
        For i = 1 To 10000

            PreHis2(i) = (1 * i + 450) '今日の１台
            ' A bin's height falls as ln(i) moves away from z, and the 1/i factor shifts weight
            ' toward small values. Example with n = 5, SS = 1, z = 1, i = 3: (4 + 5 * 0.0986 ^ 2)
            ' ^ -2.5 is about 0.0303, and times c / 3 = 2 that gives about 0.061.
            PreHis(i) = c / i * ((n - 1) * SS + n * (Math.Log(i) - z) ^ 2) ^ (-n / 2)


            ' PreHisMax is the highest bin over all 10000 values, so if the peak lies beyond 500,
            ' the drawn part does not reach the top of the plot.
            If PreHisMax < PreHis(i) Then
                PreHisMax = PreHis(i)
            End If

            If PreHisMax > PreHis(500) Then
                PreHisMax = PreHisMax
            End If

            ' PriorCount sums bins 1 to 10000 with width 1 and is the denominator of the share
            ' computed after drawing.
            PriorCount = PriorCount + PreHis(i) * 1
            Label202.Text = TrackBarKagen.Value * 1
            Label203.Text = TrackBarJogen.Value * 1

            LabelKagen.Text = TrackBarKagen.Value * 1
            LabelJogen.Text = TrackBarJogen.Value * 1
        Next i

        ' This pass must fill postHis2 for indexes 0 to 500 before the next loop reads i + 1.
        ' Heights map to y between 300 for zero and 50 for PreHisMax; a bin at half the maximum
        ' gets 350 - (125 + 50) = 175.
        For i = 0 To 500

            postHis2(i) = CInt(PreHis(i) / PreHisMax * 250) + 50
            postHis2(i) = 350 - postHis2(i)
            G.DrawLine(P, PreHis2(i), postHis2(i), PreHis2(i), postHis2(i))
        Next

        ' Joins consecutive points into one polyline running from x = 450 to x = 950.
        For i = 0 To 499

            G.DrawLine(P, PreHis2(i), postHis2(i), PreHis2(i + 1), postHis2(i + 1))
        Next
        P.Dispose()
        P2.Dispose()
        G.Dispose()
        g2.Dispose()

        Dim y As Integer
        Dim PostiorKakuritu As Double = 0
        ' Inclusive range. The lower bound can be 0, and PreHis(0) is 0, so it adds nothing; bin 1
        ' counts here as it does in PriorCount.
        For y = TrackBarKagen.Value To TrackBarJogen.Value

            PostiorKakuritu = PostiorKakuritu + PreHis(y) * 1

        Next

        ' Dividing by the total over all 10000 bins turns the sum into the share of the curve's
        ' mass inside the chosen range, so a range covering bins 1 to 10000 would give 1.
        PostiorKakuritu = PostiorKakuritu / PriorCount

        ' The share is shown rounded to four decimal places.
        LabelPost.Text = Math.Round(PostiorKakuritu, 4)

    End Sub

    Private Sub Formln1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        versionD.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim fileName As String = ManualPath
        If System.IO.File.Exists(fileName) = False Then
            System.Windows.Forms.MessageBox.Show( _
                "正しくインストールされてないか、" + _
                "または誤って削除された可能性があります", _
                "ファイルが見つかりません")
        Else
            Process.Start(fileName)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("事後確率グラフの縦軸方向は適当な縮尺を用い高さを一定に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率計算は区分求積法を用いておりますので、グラフ曲線の形によっては実際の値と異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Both handlers move both markers, so the result is the same either way.
    ''' </summary>
    Private Sub TrackBarJogen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.ValueChanged
        Me.Refresh()
        ' The markers use the same 450-pixel offset as PreHis2, so each panel sits over the curve
        ' point for its slider value.
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 1, 50)
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 1, 50)
    End Sub

    Private Sub TrackBarKagen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.ValueChanged
        Me.Refresh()
        PanelJogen.Location = New Point(450 + TrackBarJogen.Value * 1, 50)
        PanelKagen.Location = New Point(450 + TrackBarKagen.Value * 1, 50)
    End Sub

    ''' <summary>
    ''' Dragging the upper bar below the lower one pulls the lower bar down with it. This keeps
    ''' Kagen &lt;= Jogen so the summing loop is never empty, and the assignment fires
    ''' TrackBarKagen_ValueChanged, which repaints.
    ''' </summary>
    Private Sub TrackBarJogen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarJogen.Scroll
        If TrackBarJogen.Value <= TrackBarKagen.Value Then
            TrackBarKagen.Value = TrackBarJogen.Value
        End If
    End Sub

    ''' <summary>
    ''' Mirror rule for the lower bar: pushing it past the upper bar raises the upper bar to match.
    ''' </summary>
    Private Sub TrackBarKagen_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarKagen.Scroll
        If TrackBarKagen.Value >= TrackBarJogen.Value Then
            TrackBarJogen.Value = TrackBarKagen.Value
        End If
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()

    End Sub


    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown100.ValueChanged
        Me.Refresh()

    End Sub

    Private Sub TrackBar01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()

    End Sub

    Private Sub TrackBar02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()

    End Sub

    Private memoryImage As Bitmap
    ''' <summary>
    ''' memoryImage must be captured before Print because PrintDocument1_PrintPage reads it. It is
    ''' disposed in Finally after the dialog closes, whether or not the user confirmed.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)
        memoryImage = CaptureControl(frm)
        'MemoryImageをプリントする
        Dim pd As New PrintDocument
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        Dim dr As DialogResult
        Dim ppd As New PrintDialog
        ppd.Document = pd
        Try
            dr = ppd.ShowDialog()
            If dr = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            'リソースを解放する
            memoryImage.Dispose()
            pd.Dispose()
            ppd.Dispose()
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Restores the defaults n = 5, SS = 1, z = 1 and range 0 to 500. Each changed value fires
        ' its ValueChanged handler, so the form may repaint more than once.
        NumericUpDown100.Value = 5
        TrackBar1.Value = 100
        TrackBar2.Value = 100
        TrackBarJogen.Value = 500
        TrackBarKagen.Value = 0

    End Sub
    ''' <summary>
    ''' Copies the pixels now shown in ctrl's client area, including the curve drawn through
    ''' CreateGraphics, into a new bitmap that the caller disposes.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        Dim g1 As Graphics = ctrl.CreateGraphics()
        'ビットマップイメージを作成
        Dim memImage As New Bitmap( _
            ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, g1)
        '.NETオブジェクトを取得
        Dim g2 As Graphics = Graphics.FromImage(memImage)
        'デバイスコンテキストハンドルを取得
        Dim dc1 As IntPtr = g1.GetHdc()
        ' Each GetHdc is paired with ReleaseHdc on the same Graphics before that Graphics is
        ' disposed, the order the steps below follow.
        Dim dc2 As IntPtr = g2.GetHdc()
        'Bitをコピー
        BitBlt(dc2, 0, 0, _
            memImage.Width, memImage.Height, dc1, 0, 0, SRCCOPY)
        'デバイスコンテキストハンドルを開放
        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)
        'リソースを解放する
        g2.Dispose()
        g1.Dispose()

        Return memImage
    End Function
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim wid As Integer = memoryImage.Width
        Dim hgt As Integer = memoryImage.Height
        ' The 0.75 product is converted back to Integer, so an 800 x 600 capture prints as 600 x
        ' 450 at offset 35, 35. HasMorePages stays false, so a single page prints.
        wid = wid * 0.75
        hgt = hgt * 0.75
        e.Graphics.DrawImage(memoryImage, 35, 35, wid, hgt)
    End Sub

    Private Declare Function BitBlt Lib "gdi32.dll" ( _
        ByVal hdcDest As IntPtr, _
        ByVal nXDest As Integer, _
        ByVal nYDest As Integer, _
        ByVal nWidth As Integer, _
        ByVal nHeight As Integer, _
        ByVal hdcSrc As IntPtr, _
        ByVal nXSrc As Integer, _
        ByVal nYSrc As Integer, _
        ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' GDI raster-operation code for copying the source rectangle unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    Private Sub ButtonPO_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonPO.Click
        ' Any error while capturing or printing ends the handler with an error message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)
    End Sub

End Class
