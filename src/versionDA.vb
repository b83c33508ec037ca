''' <summary>
''' バージョン情報。各画面のバージョン情報ボタンが versionD.ShowDialog() で開く。
''' 起動画面と同じプログラム名と版を示し、OKボタンで閉じる。
''' </summary>
Public Class versionDA
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Creates the three caption labels and the OK button, and sets up the fixed-size, centred
    ''' dialog.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 20)
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.Text = "Bayesian Inference Tool"
        Me.Label4.Location = New System.Drawing.Point(40, 46)
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.Text = "ver.1.0   3  Feb. 2008"
        Me.Label3.Location = New System.Drawing.Point(40, 66)
        Me.Label3.Size = New System.Drawing.Size(200, 16)
        Me.Label3.Text = "ver.1.6   22  Aug. 2022"
        Me.Button1.Location = New System.Drawing.Point(100, 92)
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.Text = "OK"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(280, 130)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "バージョン情報"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' No DialogResult is set, so a ShowDialog caller receives Cancel when OK closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
