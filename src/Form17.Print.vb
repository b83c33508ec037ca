' Copies the form's client area into a bitmap with a GDI BitBlt call and prints that bitmap
' through a PrintDocument chosen in a PrintDialog. PrintForm stores the capture in memoryImage,
' which the PrintPage handler reads, so the capture must happen before Print runs. The bitmap is
' disposed only after printing or cancelling.
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics

Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared between PrintForm, which fills and disposes it, and PrintDocument1_PrintPage, which
    ''' draws it.
    ''' </summary>
    Dim memoryImage As Bitmap

    Private Declare Function BitBlt Lib "gdi32.dll" Alias "BitBlt" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    '値はMicrosoft提供のドキュメントを参照
    Const SRCCOPY As Int32 = &HCC0020

    Private Sub maeshakuBar0211_ValueChanged(sender As Object, e As EventArgs) Handles maeshakuBar0211.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub
    Public Sub PrintForm(frm As Form)
        'イメージを作成する
        memoryImage = CaptureControl(frm)


        '印刷ドキュメントの作成
        Dim pd As New PrintDocument()
        ' A new PrintDocument is made on each call, so the handler is attached once per print job.
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage

        '印刷ダイアログの表示

        Dim dialog As New PrintDialog()
        dialog.Document = pd

        Try
            ' On cancel nothing prints, but the Finally block still frees the image, the document
            ' and the dialog.
            If dialog.ShowDialog() = DialogResult.OK Then
                '印刷の実行
                pd.Print()
            End If
        Finally
            'リソースを解放する
            memoryImage.Dispose()
            pd.Dispose()
            dialog.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' コントロールのイメージを作成する
    ''' </summary>
    ''' <param name="ctrl">対象のコントロール</param>
    ''' <returns>コントロールのイメージ</returns>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap

        'コピー元のコントロールのデバイスコンテキストを取得
        Dim srcG As Graphics = ctrl.CreateGraphics()

        'コピー先の作成
        Dim desktopImg As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, srcG)
        'コピー先の描画先を変更
        Dim destG As Graphics = Graphics.FromImage(desktopImg)

        'デバイスコンテキスト取得
        Dim sh As IntPtr = srcG.GetHdc()
        Dim dh As IntPtr = destG.GetHdc()

        'コピー
        BitBlt(dh, 0, 0, desktopImg.Width, desktopImg.Height, sh, 0, 0, SRCCOPY)

        '解放
        srcG.ReleaseHdc(sh)
        ' Each HDC is released before its Graphics is disposed, because a Graphics cannot draw
        ' while its HDC is held.
        destG.ReleaseHdc(dh)
        destG.Dispose()
        srcG.Dispose()

        Return desktopImg
    End Function

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs)
        Dim width As Integer = memoryImage.Width
        Dim height As Integer = memoryImage.Height

        '印刷する大きさを変える
        width = CInt(width * 0.75)
        ' For example, an 800x600 capture becomes 600x450 and is drawn 35 units in from the
        ' top-left corner of the page.
        height = CInt(height * 0.75)

        '用紙に合わせて印刷
        e.Graphics.DrawImage(memoryImage, 35, 35, width, height)
    End Sub

    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click
        ' Any error in PrintForm jumps to L0 and the click ends with an error message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)
    End Sub
End Class
