' Reacts to changes in the prior-setting bars and radio buttons by repainting the form, restores
' those controls to their defaults, and prints the form. Printing runs from ButtonPO_Click to
' PrintForm, which captures the form's client area into memoryImage with BitBlt and then shows a
' print dialog. Printing raises PrintDocument1_PrintPage, which draws that bitmap scaled down.
' memoryImage is the state shared between PrintForm and the page handler, so it must be captured
' before Print runs and is disposed once printing ends.
Imports System.Runtime.InteropServices

Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Valid only during a PrintForm call; it is disposed at the end of each call, even when the
    ''' dialog is cancelled.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Raster operation that copies source pixels unchanged to the destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020


    <DllImport("gdi32.dll", EntryPoint:="BitBlt")>
    Private Shared Function BitBlt(
 hdcDest As IntPtr, nXDest As Integer, nYDest As Integer,
 nWidth As Integer, nHeight As Integer, hdcSrc As IntPtr,
 nXSrc As Integer, nYSrc As Integer, dwRop As Integer) As Boolean
    End Function

    Private Sub maeHeikinBar2_ValueChanged(sender As Object, e As EventArgs) Handles maeHeikinBar2.ValueChanged
        ' Refresh invalidates the form and repaints it at once, so the drawing code picks up the
        ' new bar value.
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar3_ValueChanged(sender As Object, e As EventArgs) Handles maebunsanBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar_ValueChanged(sender As Object, e As EventArgs) Handles maebunsanBar.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maebunsanBar2_ValueChanged(sender As Object, e As EventArgs) Handles maebunsanBar2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar3_ValueChanged(sender As Object, e As EventArgs) Handles heihouwaBar3.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()

    End Sub


    Private Sub HScrollBar2_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar2.ValueChanged

        Me.Refresh()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' Each assignment that changes a value raises its ValueChanged or CheckedChanged handler,
        ' so the form may repaint several times during the reset.
        HScrollBar2.Value = 0

        RadioButton1.Checked = True


        maeHeikinBar.Value = 0
        maeHeikinBar2.Value = 0
        maeHeikinBar3.Value = 0

        kansokuheikinBar.Value = 0
        kansokuheikinBar2.Value = 0
        kansokuheikinBar3.Value = 0

        hikakuBar.Value = 0
        hikakuBar2.Value = 0
        hikakuBar3.Value = 0

        maebunsanBar.Value = 10
        maebunsanBar2.Value = 10
        maebunsanBar3.Value = 10


        heihouwaBar.Value = 100
        heihouwaBar2.Value = 100
        heihouwaBar3.Value = 100


        NumericUpDown01.Value = 2
        NumericUpDown02.Value = 2
        NumericUpDown03.Value = 2

        NumericUpDown1.Value = 2
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 2

        TrackBarJogen.Value = 0

        yokoScaleBar.Value = 0


        ' The Integer 0 is converted implicitly to the text "0".
        LabelPost.Text = 0
        LabelJogen.Text = 0
        LabelFchi.Text = 0


    End Sub


    Public Sub PrintForm(ByVal frm As Form)

        '対象となるフォームを取得する
        Me.memoryImage = CaptureControl(frm)

        'PrintDocumentオブジェクトの作成
        Dim pd As New System.Drawing.Printing.PrintDocument
        '印刷するときに発生するイベントハンドラの作成
        AddHandler pd.PrintPage, AddressOf Me.PrintDocument1_PrintPage

        '印刷ダイアログの作成
        Dim ppd As New PrintDialog
        'PrintDialogで印刷するドキュメントを指定
        ppd.Document = pd

        ' The Finally block releases the bitmap and both printing objects whether the user
        ' cancels, prints, or Print throws.
        Try
            '印刷ダイアログを表示する
            If ppd.ShowDialog() = DialogResult.OK Then
                'OKボタンがクリックされたとき
                '印刷する
                pd.Print()

            End If
        Finally
            'リソースを解放する
            Me.memoryImage.Dispose()
            ppd.Dispose()
            pd.Dispose()
        End Try

    End Sub

    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap

        Dim g1 As Graphics = ctrl.CreateGraphics()

        ' Sized to the client area only, so the title bar and borders are left out; g1 supplies
        ' the bitmap's resolution.
        Dim img As New Bitmap(ctrl.ClientRectangle.Width,
            ctrl.ClientRectangle.Height, g1)
        Dim g2 As Graphics = Graphics.FromImage(img)

        Dim dc1 As IntPtr = g1.GetHdc()
        ' Both device contexts must be released before their Graphics objects are disposed, as the
        ' lines below do.
        Dim dc2 As IntPtr = g2.GetHdc()

        ' Copies from the window's on-screen device context, so whatever is currently displayed
        ' over the client area is what gets captured.
        BitBlt(dc2, 0, 0, img.Width, img.Height, dc1, 0, 0, SRCCOPY)

        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)

        g2.Dispose()
        g1.Dispose()

        Return img
    End Function

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim w As Integer = Me.memoryImage.Width
        Dim h As Integer = Me.memoryImage.Height

        ' Scales to 75 percent, so an 800×600 capture prints as 600×450 at offset (35, 35).
        w = CInt(w * 0.75)
        h = CInt(h * 0.75)
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)

    End Sub

    '印刷
    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click
        ' Any error in capture or printing jumps to L0, which shows the error message.
        On Error GoTo L0

        ' Passes this form itself, so the print shows the current bars and drawing.
        PrintForm(Me)
        Exit Sub
L0:
        MessageBox.Show(Err.Description)

    End Sub

End Class
