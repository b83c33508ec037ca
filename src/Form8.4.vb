Imports System.Drawing.Printing

Partial Public Class Form8
    Inherits System.Windows.Forms.Form


    Private Sub Label46_Click(sender As System.Object, e As System.EventArgs) Handles Label46.Click

    End Sub

    Private Sub Label92_Click(sender As System.Object, e As System.EventArgs) Handles Label92.Click

    End Sub

    ''' <summary>
    ''' This fires for both the button being checked and the one being unchecked, so one switch
    ''' repaints twice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Refresh()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Each assigned value must lie within that control's Minimum and Maximum, or the assignment
    ''' throws.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        RadioButton1.Checked = True
        yokoScaleBar.Value = 0

        NumericUpDown1.Value = 3
        NumericUpDown2.Value = 4
        NumericUpDown3.Value = 4
        NumericUpDown4.Value = 3

        Label17.Text = "***"
        Label68.Text = "***"

        ' The integer is converted to the string "1".
        Label19.Text = 1
        Label61.Text = 1

        maeshakuBar.Value = 1
        maeshakuBar2.Value = 1

        heihouwaBar.Value = 1
        heihouwaBar2.Value = 1

        LabelJogen.Text = 0
        TrackBarJogen.Value = 0

        LabelmaeFchi.Text = "***"

        Label201.Text = 0
        LabelFchi.Text = 0
        Label203.Text = 0

        probValue.Text = "***"

    End Sub

    Public Sub PrintForm(ByVal frm As Form)
        memoryImage = CaptureControl(frm)

        'PrintDocumentオブジェクトの作成
        Dim pd As System.Drawing.Printing.PrintDocument = _
            New System.Drawing.Printing.PrintDocument

        'PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf _
            PrintDocument1_PrintPage

        'プリンタを選択して印刷
        Dim pdi As System.Windows.Forms.PrintDialog = _
        New System.Windows.Forms.PrintDialog
        pdi.Document = pd

        If pdi.ShowDialog() = _
            System.Windows.Forms.DialogResult.OK Then
            pd.Print()
        End If
        ' Print runs the PrintPage handler before it returns, so the bitmap is still in use until
        ' this point. It is disposed whether or not the user chose OK.
        memoryImage.Dispose()
    End Sub
    Public Function CaptureControl(ByVal ctrl As System.Windows.Forms.Control) As Bitmap

        Dim g1 As Graphics = ctrl.CreateGraphics()

        ' A zero client width or height makes the Bitmap constructor throw.
        Dim img As Bitmap = New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g1)

        Dim g2 As Graphics = Graphics.FromImage(img)

        Dim dc1 As IntPtr = g1.GetHdc()
        Dim dc2 As IntPtr = g2.GetHdc()

        BitBlt(dc2, 0, 0, img.Width, img.Height, dc1, 0, 0, SRCCOPY)

        ' Both device contexts must be released before their Graphics objects are disposed; a
        ' Graphics cannot draw while its HDC is held.
        g1.ReleaseHdc(dc1)
        g2.ReleaseHdc(dc2)

        g2.Dispose()
        g1.Dispose()

        Return img
    End Function
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs)
        Dim x As Integer = memoryImage.Width
        Dim y As Integer = memoryImage.Height

        ' Assigning a Double to an Integer rounds half to even: a width of 801 gives 600.75,
        ' stored as 601, and 802 gives 601.5, stored as 602.
        x = x * 0.75
        y = y * 0.75

        ' 印刷する画像のサイズを指定
        e.Graphics.DrawImage(memoryImage, 35, 35, x, y)

    End Sub
    Private Sub ButtonPO_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPO.Click
        ' Any error raised while capturing or printing jumps here, so the click ends with no
        ' message and nothing printed.
        On Error GoTo L0
        PrintForm(Me)

L0:

    End Sub

End Class
