' Shows the posterior density of the correlation coefficient of a bivariate normal population,
' given a sample size and an observed sample correlation, and estimates the probability that the
' coefficient lies between two slider-chosen bounds. Every control change calls Refresh. The Paint
' handler then rebuilds the whole curve from the current control values, draws it, and sums the
' sampled density over the chosen range. The two range trackbars share one scale with the
' 501-point curve, so trackbar value v is both a grid index and the value r = -1 + 0.004v. Other
' buttons switch the captions between Japanese and English, or capture the form's client area into
' a bitmap and print it at three-quarter size.
Option Strict Off
Option Explicit On
Partial Public Class Form13
	Inherits System.Windows.Forms.Form
	Public F13_form() As Form13
	Dim jiyuDo As Long
	Dim hehoWa As Double
	Dim sampleSu As Long
	Dim bunsan As Double
	Dim heikin As Double
	Dim myu As Double
	Dim shakudo As Long
	Dim maejiyuDo As Long
	Dim maeSokan As Double
	Dim i As Integer
	''' <summary>
	''' X1, Y1 and yY1 each hold one entry per grid point, indices 0 to 500, matching the 501 steps
	''' of 0.004 from r = -1 to r = 1 used in Paint.
	''' </summary>
	Dim X1(500) As Integer
	Dim yY1(500) As Double
	Dim Y1(500) As Integer
	Dim maxY1 As Double
	Dim yY2(250) As Double
	Dim Y2(250) As Integer
	Dim maxY2 As Double
    Dim maxY As Double
	Dim sc As Double
	Dim sci As Integer
	Dim daii As Integer
	Dim kansokusu As Integer
        ' 表示スイッチ
    Dim count As Integer = 1
	''' <summary>
	''' Copies a block of pixels between two GDI device contexts; CaptureControl uses it with
	''' SRCCOPY to copy the form's screen pixels straight into a bitmap.
	''' </summary>
	Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
	Private Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' PrintForm sets this before printing and the PrintPage handler reads it; PrintForm disposes
    ''' it once printing ends, so it is only valid during a PrintForm call.
    ''' </summary>
    Private memoryImage As Bitmap


	Public Sub New()

		' この呼び出しは、Windows フォーム デザイナーで必要です。
		InitializeComponent()

		' InitializeComponent() 呼び出しの後で初期化を追加します。
	End Sub

	Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' KeyPreview lets the form's KeyPress handler see keystrokes even when a child control has
		' focus.
		KeyPreview = True
	End Sub

    Dim ab As String
    Dim y As String
    Private Sub Form13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Every typed character is appended, so ab keeps growing for the life of the form.
        ab = ab & e.KeyChar
        If ab.Length >= 5 Then
            ab = ab
        End If
        If ab.Length = 5 And String.Compare(ab, "guest") = 0 Then
        End If
    End Sub


    Private Sub 分散推測_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As Graphics = Me.CreateGraphics()
        Dim redpen As New Pen(Color.Red, 2)
        Dim c As Integer
        ' Markers sit at x = 200 + 1.5v, the same mapping the curve uses for index i, so each
        ' marker lines up with the grid point it bounds.
        PanelJogen.Location = New Point(200 + 1.5 * TrackBarJogen.Value, 50)
        PanelKagen.Location = New Point(200 + 1.5 * TrackBarKagen.Value, 50)

        ' maeshakuBar value 1500 maps to an observed correlation of 0.5, and 1000 maps to 0.
        Label17.Text = (maeshakuBar.Value - 1000) / 1000
        maeSokan = (maeshakuBar.Value - 1000) / 1000
        kansokusu = NumericUpDown2.Value
        ' Trackbar value v maps to r = -1 + 0.004v, the same r as grid index v; for example, v =
        ' 375 gives 0.5.
        LabelJogen.Text = (4 * TrackBarJogen.Value - 1000) / 1000
        LabelKagen.Text = (4 * TrackBarKagen.Value - 1000) / 1000
        Label200.Text = LabelKagen.Text
        Label201.Text = LabelJogen.Text
        sci = 0
        LabelSaidai.Text = 1
        LabelHanbun.Text = 0
        maxY1 = 0.0R
        maxY2 = 1.0R
        For i = 0 To 500
            X1(i) = 1.5 * i + 200
            ' Unnormalized density at r = -1 + 0.004i: (1 - r²)^((n-4)/2) / (1 - r·r̂)^(n-1.5),
            ' with n from NumericUpDown2 and r̂ the observed correlation. For n = 5 and r̂ = 0,
            ' index 250 (r = 0) gives 1.
            yY1(i) = ((1 - (-1 + 0.004 * i) * (-1 + 0.004 * i)) ^ ((kansokusu - 4) / 2)) / (1 - (-1 + 0.004 * i) * maeSokan) ^ (kansokusu - 1.5)
            If maxY1 < yY1(i) Then maxY1 = yY1(i)
        Next i
        ' Scaling by the largest sample makes the tallest point 250 pixels high whatever n and r̂
        ' are, so the vertical scale is relative, not absolute.
        maxY = maxY1

        For i = 0 To 500
            X1(0) = 200
            ' Screen y grows downward, so the height is negated and offset: the peak maps to y =
            ' 50 and a zero density maps to y = 300.
            Y1(i) = CInt(yY1(i) / maxY * 250) * -1 + 300
        Next i

        For i = 0 To 499
            X1(0) = 200
            ' 501 points give 500 segments, so the loop stops at 499 to keep i + 1 inside the
            ' arrays.
            g.DrawLine(redpen, X1(i), Y1(i), X1(i + 1), Y1(i + 1))
        Next i

        Dim k As Integer
        Dim M2, M1, SUM2 As Double

        M1 = 0.0R
        SUM2 = 0.0R
        For k = 0 To 500
            ' SUM2 is a rectangle-rule area over the whole grid and serves only as the normalizer.
            SUM2 = SUM2 + 0.004 * yY1(k)
        Next
        ' Trackbar values are used directly as grid indices, inclusive at both ends, so this
        ' relies on both values being valid indices into yY1.
        For c = TrackBarKagen.Value To TrackBarJogen.Value
            M1 = M1 + 0.004 * yY1(c)
        Next

        ' Dividing by the total area turns the partial sum into a probability, and the 0.004 step
        ' width cancels out. With the bounds at 0 and 500 the ratio is exactly 1.
        M2 = M1 / SUM2
        probValue.Text = Math.Round(M2, 4)
        redpen.Dispose()
        g.Dispose()
    End Sub

	Private Sub heihouwaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Refresh()
    End Sub

	''' <summary>
	''' Refresh invalidates the form and repaints it at once, so the Paint handler reruns with the
	''' new sample size.
	''' </summary>
	Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
		Refresh()
	End Sub

	Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Refresh()
	End Sub

	Private Sub maeshakuBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maeshakuBar.ValueChanged
		Refresh()
	End Sub

	Private Sub yokoScaleBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Refresh()
	End Sub

	Private Sub Form13_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
	End Sub

	Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		' The manual is looked up in the program's folder.
		If System.IO.File.Exists(ManualPath) = False Then
			System.Windows.Forms.MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
			Exit Sub
		End If
		System.Diagnostics.Process.Start(ManualPath)
	End Sub

	Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		Me.Close()
	End Sub

	Private Sub ButtonVer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVer.Click
		versionD.ShowDialog()
	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		MsgBox("グラフ曲線の縦軸方向は適当な縮尺を用い高さを一定以内に表示しております。" & vbCr & "計算結果は桁を丸めておりますので実際の数値と少し異なることがあります。" & vbCr & "確率は確率密度関数の積分にニュートン・コーツ法を用いて算出しておりますので、グラフ曲線の形によっては実際の値と大きく異なる場合があります。" & vbCr & "本ソフトの操作時に画面がちらつくことがあります。健康のため、ちらつきを見つめることや長時間連続してコンピュータを操作することはやめましょう。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, Nothing)
	End Sub

	Private Sub TrackBarJogen_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarJogen.ValueChanged
		Refresh()
		' 上限が下限より小さい場合、下限と同じ値を設定する
		If TrackBarJogen.Value <= TrackBarKagen.Value Then
			' Writing to the other trackbar fires that trackbar's ValueChanged handler, which
			' repaints again. Together the two handlers keep Kagen at or below Jogen.
			TrackBarKagen.Value = TrackBarJogen.Value
		End If
	End Sub

	Private Sub TrackBarKagen_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarKagen.ValueChanged
		Refresh()
		' 下限が上限より大きい場合、上限と同じ値を設定する
		If TrackBarKagen.Value >= TrackBarJogen.Value Then
			TrackBarJogen.Value = TrackBarKagen.Value
		End If
	End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Restores the full range from -1 to 1, n = 5 and an observed correlation of 0.
        TrackBarJogen.Value = 500
        TrackBarKagen.Value = 0
        NumericUpDown2.Value = 5
        maeshakuBar.Value = 1000
        Label17.Text = 0
    End Sub

    Public Sub PrintForm(ByVal frm As Form)
        'フォームのコントロールのイメージをコピーする
        memoryImage = CaptureControl(frm)

        '印刷する
        Dim pd As System.Drawing.Printing.PrintDocument = Nothing
        Dim dlg As PrintDialog = Nothing
        Try
            pd = New System.Drawing.Printing.PrintDocument()
            ' pd.Print calls this handler for each page; the handler never sets HasMorePages, so a
            ' single page is printed.
            AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
            dlg = New PrintDialog()
            dlg.Document = pd
            '印刷ダイアログを表示する
            If dlg.ShowDialog() = DialogResult.OK Then
                '印刷する
                pd.Print()
            End If
        Finally
            '後始末
            memoryImage.Dispose()
            ' memoryImage is disposed even when the user cancels the dialog, so each print needs a
            ' fresh capture.
            If dlg IsNot Nothing Then dlg.Dispose()
            If pd IsNot Nothing Then pd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Copies whatever is on screen in the control's client area at that moment, so a window
    ''' overlapping it is copied too. The caller owns the returned bitmap and must dispose it.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのGraphics取得
        Dim g As Graphics = ctrl.CreateGraphics()
        'コントロールと同じ大きさのBitmapの作成
        Dim bmp As New Bitmap( _
            ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        'BitmapのGraphics取得
        Dim memg As Graphics = Graphics.FromImage(bmp)

        'コントロールのデバイスコンテキストを取得する
        Dim dc1 As IntPtr = g.GetHdc()
        ' Both device contexts stay locked until ReleaseHdc, so neither Graphics object may be
        ' drawn on or disposed before the release calls below.
        Dim dc2 As IntPtr = memg.GetHdc()
        'dc1からdc2へコピーする
        BitBlt(dc2, 0, 0, bmp.Width, bmp.Height, dc1, 0, 0, SRCCOPY)
        'デバイスコンテキストを解放する
        g.ReleaseHdc(dc1)
        memg.ReleaseHdc(dc2)

        'リソースを解放する
        memg.Dispose()
        g.Dispose()

        Return bmp
    End Function

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Prints at three quarters of the captured size, offset 35 units from the page corner; an
        ' 800 by 600 capture prints at 600 by 450 in the page's default hundredths of an inch.
        Dim pWidth As Integer = memoryImage.Width
        Dim pHeight As Integer = memoryImage.Height

        Dim cWidth As Integer = pWidth
        Dim cHeight As Integer = pHeight
        '印刷するイメージの大きさを変える場合
        cWidth = cWidth * 3 / 4
        ' Under Option Strict Off, the Double result of / is converted back to Integer with
        ' rounding.
        cHeight = cHeight * 3 / 4

        e.Graphics.DrawImage(memoryImage, 35, 35, cWidth, cHeight)
    End Sub

    Private Sub switch_Click(sender As Object, e As EventArgs) Handles switch.Click
        ' count alternates between 0 and 1, starting at 1. 0 applies Japanese and 1 applies
        ' English, so every click switches the text.
        If count = 0 Then
            count += 1
            ' 表示スイッチ表示切替
            'Japan Mode（日本語に切替)　
            switch.Text = "日/英"
            Label15.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "以下の観測値標本数と観測値の(標本)相関係数を入力してください"
            Button1.Text = "note"
            Label13.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label13.Text = "観測値の相関係数"
            Label10.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "観測値標本数ｎ"
            Button4.Text = "説明書を見る"
            Button3.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Menuにもどる"
            ButtonVer.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            Label46.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label46.Text = "の範囲で存在する確率≒"
            Label48.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Text = "と"
            Label59.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label59.Text = "事後分布で二変量正規分布の相関係数が"
            Label49.Text = "範囲上限"
            Label1.Text = " "
            Label2.Text = "範囲下限"
            Button5.Text = "初期表示"
            ButtonPO.Text = "画面を印刷する"
            'コラム画面の文字フォントの変更や文字の置き換え
            Me.Text = "二変量正規母集団の相関係数を推測する"
            'フォーム画面のスイッチを押したらタイトルが変わります。
        ElseIf count = 1 Then
            'Engish Mode(英語に切替）
            switch.Text = "JPN/EN"
            Label15.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Set the following values；Number of observed samples　and　Observed (sample) correlation coefficient"
            Button1.Text = "Note"
            Label13.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label13.Text = "Observed (sample) correlation coefficient"
            Label10.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "Number of observed samples：ｎ"
            Button4.Text = "Instructions"
            Button3.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Back to Menu"
            ButtonVer.Font = New Font("MS UI Gothic", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            Label46.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label46.Text = ", the probability of CC ≒"
            Label48.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Text = "～"
            Label59.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label59.Text = "In the posterior distribution, in the range of"
            Label49.Text = "Upper limit"
            Label1.Text = "（ CC：Correlation coefficient ) "
            Label2.Text = "Lower limit"
            Button5.Text = "Refresh"
            ButtonPO.Text = "Print"
            'コラム画面の文字フォントの変更や文字の置き換え
            Me.Text = "Inference on the correlation coefficient of  bivariate normal distributions"
            'フォーム画面のスイッチを押したらタイトルが変わります。
            count = 0
        Else
            count = 0
        End If
    End Sub

    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click
        ' Any error during capture, dialog or printing jumps to L0, which shows the error to the
        ' user.
        On Error GoTo L0
        ' Passing Me prints this form's own client area, including the current curve and
        ' probability.
        PrintForm(Me)
        Exit Sub
L0:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, Nothing)
    End Sub

End Class
