' Prints the form: the button passes the form to PrintForm, and the page handler draws memoryImage
' at three quarters of its size, 35 units in from the top-left corner.
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''''''''''''''''''
    ' 打印

    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Dim w As Integer = memoryImage.Width
        Dim h As Integer = memoryImage.Height
        ' For example, an 800 by 600 image prints as 600 by 450.
        w = CInt(w * 0.75)
        h = CInt(h * 0.75)
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)
    End Sub
    Private Sub ButtonPO_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPO.Click
        ' Any printing error jumps to L0 and shows a message.
        On Error GoTo L0
        PrintForm(Me)
        Exit Sub
L0:
        MsgBox(Err.Description)
    End Sub
End Class
