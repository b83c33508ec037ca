' Hooks the form's Load event to an empty handler, so loading runs no extra code.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Private Sub Form21_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
