' Prints the form by copying its on-screen client area into a bitmap and, once the user confirms a
' print dialog, printing that bitmap at three-quarter size. The capture is kept in a shared image
' field that the page handler reads, so it must be taken before Print runs. The image is disposed
' once printing ends or is cancelled.
Imports System.Drawing.Printing

Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Private Sub LabelmaeKakushin22_Click(sender As Object, e As EventArgs) Handles LabelmaeKakushin22.Click

    End Sub

    Public Sub PrintForm(frm As Form)
        memoryImage = CaptureControl(frm)
        Dim pd As PrintDocument = New PrintDocument()
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        Dim ppd As PrintDialog = New PrintDialog() With {
            .Document = pd
        }
        Try
            If ppd.ShowDialog() = DialogResult.OK Then
                pd.Print()
            End If
        Finally
            ' This runs even on cancel or a failed Print, and any error still reaches the button
            ' handler's message.
            memoryImage.Dispose()
            pd.Dispose()
            ppd.Dispose()
        End Try

    End Sub

    Public Function CaptureControl(ctrl As Control) As Bitmap
        Dim g As Graphics = ctrl.CreateGraphics()
        ' Sizing to the client rectangle leaves out the title bar and borders.
        Dim bmp As Bitmap = New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        Dim mg As Graphics = Graphics.FromImage(bmp)
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = mg.GetHdc()
        BitBlt(dc2, 0, 0, bmp.Width, bmp.Height, dc1, 0, 0, SRCCOPY)
        ' Both device contexts are released before their Graphics objects are disposed.
        g.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
        mg.Dispose()
        g.Dispose()
        Return bmp
    End Function

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Dim w As Integer = memoryImage.Width
        Dim h As Integer = memoryImage.Height
        ' For example, an 800x600 capture is drawn 600x450 with its corner at 35,35.
        w = CInt(w * 0.75)
        h = CInt(h * 0.75)
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub

    Private Sub ButtonPO_Click(sender As Object, e As EventArgs) Handles ButtonPO.Click

        ' Any error, including a failed print, ends the handler with a message to the user.
        On Error GoTo err1
        PrintForm(Me)
        Exit Sub
err1:
        MessageBox.Show(Err.Description)
    End Sub

End Class
