''' <summary>
''' Start screen shown modally before the main menu. It tints itself by season on load, lets the
''' user toggle a picture and switch the notice text between Japanese and English, and closes in one
''' of two ways. Hiding it ends ShowDialog with a result other than Abort, so main goes on to open
''' Sagyo, while the quit button returns Abort and the program ends.
''' </summary>
Public Class PortalGamen

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private ret As Integer

    Private Sub PortalGamen_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lets the form's KeyPress handler see keys typed while a child control has focus.
        KeyPreview = True

        Dim dt As System.DateTime = Now()
        ' Each three-month group gets its own background colour; the groups don't overlap, so
        ' exactly one branch applies.
        If dt.Month = 3 Or dt.Month = 4 Or dt.Month = 5 Then

            Me.BackColor = Color.PaleGreen
        End If
        If dt.Month = 6 Or dt.Month = 7 Or dt.Month = 8 Then

            Me.BackColor = Color.PowderBlue
        End If
        If dt.Month = 9 Or dt.Month = 10 Or dt.Month = 11 Then

            Me.BackColor = Color.Khaki
        End If
        If dt.Month = 12 Or dt.Month = 1 Or dt.Month = 2 Then
            Me.BackColor = Color.FromArgb(254, 175, 3)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Hiding a modally shown form ends ShowDialog with DialogResult.Cancel, which main treats
        ' as the signal to go on.
        Me.Visible = False


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'プログラム終了: Abort ends the dialog and tells main not to open the menu.
        Me.DialogResult = DialogResult.Abort

    End Sub

    ''' <summary>
    ''' Click state for Label6: 0 means Japanese text comes next, 1 means English comes next, and 2
    ''' resets.
    ''' </summary>
    Dim count As Integer = 0

    Dim iniFileName As String


    Private myLeft As Integer

    Private Sub PortalGamen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Static szTextBox3 As String

        ' Static keeps the buffer across key presses, so it grows by one character per key for the
        ' life of the form.
        szTextBox3 &= e.KeyChar
        If szTextBox3.Length >= 5 Then
            szTextBox3 = szTextBox3
        End If
        If szTextBox3.Length = 5 And String.Compare(szTextBox3, "syvovio") = 0 Then
            Label2.Visible = True
        End If

    End Sub

    Private Sub button1111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1111.Click
        If PictureBox1.Enabled Then
            ' The button caption flips between its two labels to match the PictureBox's Enabled
            ' state.
            PictureBox1.Enabled = False
            Button1111.Text = "再生"
        Else
            PictureBox1.Enabled = True
            Button1111.Text = "停止"
        End If


    End Sub


    ''' <summary>
    ''' Three-step cycle: the first click writes the Japanese text, the second the English text, and
    ''' the third only resets count, so the fourth click shows Japanese again.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If count = 0 Then

            Label5.Text = "本ソフトの複製・使用その他により生じた問題・事故・損害その他一切について製作元は責任を負いませんので" & _
                "各自の責任において使用してください。本ソフトを無断で逆アセンブルすることや、営利目的、商用目的に使用" & _
                "することを禁じます。本ソフトの画面表示そのもの、または画面表示を加工したものを無断で引用することを禁じ" & _
                "ます。※説明書を見るにはAdobe Readerが必要です。"

            Label6.Text = "※この画面の文言を英語表示にする際は、何回かこの文字列をクリックしてください"
            Label7.Text = "※各画面の文言を英語表示にする際は、各画面内の「日/英」ボタンをクリックしてください"

            count = count + 1

        ElseIf count = 1 Then
            Label5.Text = "Since the developer is not responsible for " & _
            "problems, accidents, damage or anything caused by copying, use, etc. of this software, " & _
            "use it at their own risk. " & _
            "It is forbidden to disassemble this software or use it for commercial or commercial " & _
            "purposes without developper's permission. " & _
            "The developer forbids you to quote the screen display of this " & _
            "software or the one that processed the screen display. ※ Adobe Reader is necessary to " & _
            "see the instructions."

            Label6.Text = "※Click this string and display the sentences of this screen in Japanese."
            Label7.Text = "※When clicking the 'Jpn/EN' button in each screen, changeable Japanese←→English in each screen."
            count = count + 1
        Else

            count = 0

        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

End Class
