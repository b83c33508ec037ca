' Watches keys typed anywhere on the form, keeping the last five characters to compare with a
' fixed sequence.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Dim ar As String

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
    End Sub

    Private Sub Form9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ar = ar & e.KeyChar
        If ar.Length >= 5 Then
            ' Keeps only the last five, so typing abcdef leaves bcdef.
            ar = ar.Substring(ar.Length - 5)
        End If
        If ar.Length = 5 And String.Compare(ar, "kiroa") = 0 Then

        End If
    End Sub

End Class
