' Collects each character typed on the form into one buffer and compares it with a fixed
' five-letter word; the Load handler turns on key preview so keystrokes reach the form's handler.
Partial Public Class FormExtra1
    Inherits System.Windows.Forms.Form

#Region "メインフォーム終端"

    ''' <summary>
    ''' Starts as Nothing and only grows; VB concatenation treats Nothing as an empty string.
    ''' </summary>
    Private au As String
    Private Sub FormExtra1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without this, keys typed into a focused child control would not raise the form's
        ' KeyPress.
        Me.KeyPreview = True
    End Sub

    Private Sub FormExtra1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        '彩蛋菜单
        au = au & e.KeyChar
        If au.Length >= 5 Then
            au = au
        End If
        ' Because the buffer is never cleared, this matches only when the first five keys typed
        ' are exactly "kazuo", case-sensitively.
        If au.Length = 5 And String.Compare(au, "kazuo") = 0 Then
        End If
    End Sub

#End Region 'メインフォーム終端

#Region "mail"

#Region "mail region"


#End Region 'mail region

#End Region 'mail
End Class
