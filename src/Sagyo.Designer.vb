<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sagyo
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents refButton7 As Button
    Friend WithEvents EndButton7 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Label7 As Label
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button23 As Button
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sagyo))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.switchP1 = New System.Windows.Forms.Button()
        Me.refButton1 = New System.Windows.Forms.Button()
        Me.EndButton1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.switchP2 = New System.Windows.Forms.Button()
        Me.refButton2 = New System.Windows.Forms.Button()
        Me.EndButton2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.switchP3 = New System.Windows.Forms.Button()
        Me.refButton3 = New System.Windows.Forms.Button()
        Me.EndButton3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.switchP4 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.refButton4 = New System.Windows.Forms.Button()
        Me.EndButton4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.switchP5 = New System.Windows.Forms.Button()
        Me.refButton5 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.EndButton5 = New System.Windows.Forms.Button()
        Me.LabelExtra1 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.refButton7 = New System.Windows.Forms.Button()
        Me.EndButton7 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.refButton6 = New System.Windows.Forms.Button()
        Me.ButtonExtra4 = New System.Windows.Forms.Button()
        Me.ButtonExtra3 = New System.Windows.Forms.Button()
        Me.ButtonExtra2 = New System.Windows.Forms.Button()
        Me.ButtonExtra1 = New System.Windows.Forms.Button()
        Me.EndButtonExtra = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 24)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "(メニュー画面)　以下からツールを選んでください"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.ItemSize = New System.Drawing.Size(282, 30)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(648, 328)
        Me.TabControl1.TabIndex = 59
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1.Controls.Add(Me.switchP1)
        Me.TabPage1.Controls.Add(Me.refButton1)
        Me.TabPage1.Controls.Add(Me.EndButton1)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(640, 290)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "正規分布"
        '
        'switchP1
        '
        Me.switchP1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.switchP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switchP1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.switchP1.Location = New System.Drawing.Point(160, 248)
        Me.switchP1.Name = "switchP1"
        Me.switchP1.Size = New System.Drawing.Size(80, 24)
        Me.switchP1.TabIndex = 63
        Me.switchP1.Text = "日/英"
        '
        'refButton1
        '
        Me.refButton1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.refButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refButton1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.refButton1.Location = New System.Drawing.Point(272, 248)
        Me.refButton1.Name = "refButton1"
        Me.refButton1.Size = New System.Drawing.Size(88, 24)
        Me.refButton1.TabIndex = 61
        Me.refButton1.Text = "説明書を見る"
        Me.refButton1.UseVisualStyleBackColor = False
        '
        'EndButton1
        '
        Me.EndButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndButton1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EndButton1.Location = New System.Drawing.Point(392, 248)
        Me.EndButton1.Name = "EndButton1"
        Me.EndButton1.Size = New System.Drawing.Size(80, 24)
        Me.EndButton1.TabIndex = 60
        Me.EndButton1.Text = "終了する"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(88, 200)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(456, 26)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "正規母集団の平均と分散が未知で、分散を推測する"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(88, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(456, 26)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "正規母集団の平均と分散が未知で、平均を推測する"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(88, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(456, 26)
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "正規母集団の平均が既知で、分散を推測する"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(88, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(456, 26)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "正規母集団の分散が既知で、平均を推測する"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2.Controls.Add(Me.switchP2)
        Me.TabPage2.Controls.Add(Me.refButton2)
        Me.TabPage2.Controls.Add(Me.EndButton2)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(640, 290)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "二つの正規分布"
        '
        'switchP2
        '
        Me.switchP2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.switchP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switchP2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.switchP2.Location = New System.Drawing.Point(160, 248)
        Me.switchP2.Name = "switchP2"
        Me.switchP2.Size = New System.Drawing.Size(80, 24)
        Me.switchP2.TabIndex = 64
        Me.switchP2.Text = "日/英"
        '
        'refButton2
        '
        Me.refButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refButton2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.refButton2.Location = New System.Drawing.Point(272, 248)
        Me.refButton2.Name = "refButton2"
        Me.refButton2.Size = New System.Drawing.Size(88, 24)
        Me.refButton2.TabIndex = 63
        Me.refButton2.Text = "説明書を見る"
        '
        'EndButton2
        '
        Me.EndButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndButton2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EndButton2.Location = New System.Drawing.Point(392, 248)
        Me.EndButton2.Name = "EndButton2"
        Me.EndButton2.Size = New System.Drawing.Size(80, 24)
        Me.EndButton2.TabIndex = 62
        Me.EndButton2.Text = "終了する"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 24)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "(メニュー画面)　以下からツールを選んでください"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(255, 128, 255)
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.Location = New System.Drawing.Point(8, 200)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(623, 26)
        Me.Button8.TabIndex = 59
        Me.Button8.Text = "２つの正規母集団の分散の比を推測する"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(8, 152)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(624, 26)
        Me.Button7.TabIndex = 58
        Me.Button7.Text = "２つの正規母集団の分散が未知で、かつ等しくない場合、２つの正規母集団の平均の差を推測する"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(8, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(624, 26)
        Me.Button6.TabIndex = 57
        Me.Button6.Text = "２つの正規母集団の分散が未知で等しい場合、２つの正規母集団の平均の差を推測する"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(8, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(624, 26)
        Me.Button5.TabIndex = 56
        Me.Button5.Text = "２つの正規母集団の分散が既知で等しい場合、２つの正規母集団の平均の差を推測する"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage3.Controls.Add(Me.switchP3)
        Me.TabPage3.Controls.Add(Me.refButton3)
        Me.TabPage3.Controls.Add(Me.EndButton3)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(640, 290)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "三つの正規分布"
        '
        'switchP3
        '
        Me.switchP3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.switchP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switchP3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.switchP3.Location = New System.Drawing.Point(160, 248)
        Me.switchP3.Name = "switchP3"
        Me.switchP3.Size = New System.Drawing.Size(80, 24)
        Me.switchP3.TabIndex = 66
        Me.switchP3.Text = "日/英"
        '
        'refButton3
        '
        Me.refButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refButton3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.refButton3.Location = New System.Drawing.Point(272, 248)
        Me.refButton3.Name = "refButton3"
        Me.refButton3.Size = New System.Drawing.Size(88, 24)
        Me.refButton3.TabIndex = 65
        Me.refButton3.Text = "説明書を見る"
        '
        'EndButton3
        '
        Me.EndButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndButton3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EndButton3.Location = New System.Drawing.Point(392, 248)
        Me.EndButton3.Name = "EndButton3"
        Me.EndButton3.Size = New System.Drawing.Size(80, 24)
        Me.EndButton3.TabIndex = 64
        Me.EndButton3.Text = "終了する"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(328, 24)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "(メニュー画面)　以下からツールを選んでください"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(8, 152)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(620, 26)
        Me.Button11.TabIndex = 62
        Me.Button11.Text = "各々分散が未知で等しい3つの正規母集団からなる、2つのグループの平均値を比較する"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(8, 104)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(620, 26)
        Me.Button10.TabIndex = 61
        Me.Button10.Text = "3つの正規母集団の分散が未知で、等しい場合、3つの正規母集団の分散を推測する"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(255, 128, 255)
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(8, 200)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(620, 26)
        Me.Button12.TabIndex = 60
        Me.Button12.Text = "3つの正規母集団の分散の等質性を推測する"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(8, 56)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(620, 26)
        Me.Button9.TabIndex = 59
        Me.Button9.Text = "3つの正規母集団の分散が未知で、等しい場合、3つの正規母集団の平均を推測する"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage4.Controls.Add(Me.switchP4)
        Me.TabPage4.Controls.Add(Me.Button16)
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.Button14)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.refButton4)
        Me.TabPage4.Controls.Add(Me.EndButton4)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(640, 290)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "二変量正規分布"
        '
        'switchP4
        '
        Me.switchP4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.switchP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switchP4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.switchP4.Location = New System.Drawing.Point(160, 248)
        Me.switchP4.Name = "switchP4"
        Me.switchP4.Size = New System.Drawing.Size(80, 24)
        Me.switchP4.TabIndex = 68
        Me.switchP4.Text = "日/英"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(48, 200)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(544, 26)
        Me.Button16.TabIndex = 67
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(48, 152)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(544, 26)
        Me.Button15.TabIndex = 66
        Me.Button15.Text = "二変量正規母集団の分散共分散行列の対角要素の周辺事後確率分布を推測する"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(48, 104)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(544, 26)
        Me.Button14.TabIndex = 65
        Me.Button14.Text = "二変量正規母集団の平均ベクトルの各要素の周辺事後確率分布を推測する"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(48, 56)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(544, 26)
        Me.Button13.TabIndex = 64
        Me.Button13.Text = "Box and Tiaoの近似で二変量正規母集団の相関係数を推測する"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'refButton4
        '
        Me.refButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refButton4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.refButton4.Location = New System.Drawing.Point(272, 248)
        Me.refButton4.Name = "refButton4"
        Me.refButton4.Size = New System.Drawing.Size(88, 24)
        Me.refButton4.TabIndex = 63
        Me.refButton4.Text = "説明書を見る"
        '
        'EndButton4
        '
        Me.EndButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndButton4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EndButton4.Location = New System.Drawing.Point(392, 248)
        Me.EndButton4.Name = "EndButton4"
        Me.EndButton4.Size = New System.Drawing.Size(80, 24)
        Me.EndButton4.TabIndex = 62
        Me.EndButton4.Text = "終了する"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(328, 24)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "(メニュー画面)　以下からツールを選んでください"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage5.Controls.Add(Me.switchP5)
        Me.TabPage5.Controls.Add(Me.refButton5)
        Me.TabPage5.Controls.Add(Me.Button20)
        Me.TabPage5.Controls.Add(Me.Button19)
        Me.TabPage5.Controls.Add(Me.Button18)
        Me.TabPage5.Controls.Add(Me.Button17)
        Me.TabPage5.Controls.Add(Me.EndButton5)
        Me.TabPage5.Controls.Add(Me.LabelExtra1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 34)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(640, 290)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "二つの二変量正規分布"
        '
        'switchP5
        '
        Me.switchP5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.switchP5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switchP5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.switchP5.Location = New System.Drawing.Point(160, 248)
        Me.switchP5.Name = "switchP5"
        Me.switchP5.Size = New System.Drawing.Size(80, 24)
        Me.switchP5.TabIndex = 76
        Me.switchP5.Text = "日/英"
        '
        'refButton5
        '
        Me.refButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refButton5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.refButton5.Location = New System.Drawing.Point(272, 248)
        Me.refButton5.Name = "refButton5"
        Me.refButton5.Size = New System.Drawing.Size(88, 24)
        Me.refButton5.TabIndex = 75
        Me.refButton5.Text = "説明書を見る"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.Location = New System.Drawing.Point(40, 201)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(560, 26)
        Me.Button20.TabIndex = 74
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(40, 153)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(560, 26)
        Me.Button19.TabIndex = 73
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.Location = New System.Drawing.Point(40, 105)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(560, 26)
        Me.Button18.TabIndex = 72
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(40, 56)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(560, 26)
        Me.Button17.TabIndex = 71
        Me.Button17.Text = "二つの二変量正規母集団の平均ベクトルの各要素の差の周辺事後確率分布を推測する"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'EndButton5
        '
        Me.EndButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndButton5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EndButton5.Location = New System.Drawing.Point(392, 248)
        Me.EndButton5.Name = "EndButton5"
        Me.EndButton5.Size = New System.Drawing.Size(80, 24)
        Me.EndButton5.TabIndex = 69
        Me.EndButton5.Text = "終了する"
        '
        'LabelExtra1
        '
        Me.LabelExtra1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelExtra1.Location = New System.Drawing.Point(24, 16)
        Me.LabelExtra1.Name = "LabelExtra1"
        Me.LabelExtra1.Size = New System.Drawing.Size(328, 24)
        Me.LabelExtra1.TabIndex = 68
        Me.LabelExtra1.Text = "(メニュー画面)　以下からツールを選んでください"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage7.Controls.Add(Me.Button22)
        Me.TabPage7.Controls.Add(Me.Button21)
        Me.TabPage7.Controls.Add(Me.refButton7)
        Me.TabPage7.Controls.Add(Me.EndButton7)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Location = New System.Drawing.Point(4, 34)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(640, 290)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "単回帰モデル"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button22.Location = New System.Drawing.Point(40, 105)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(560, 26)
        Me.Button22.TabIndex = 79
        Me.Button22.Text = "単回帰（二変量正規分布集団の）のモデル分布の分散の推測"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button21.Location = New System.Drawing.Point(40, 56)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(560, 26)
        Me.Button21.TabIndex = 78
        Me.Button21.Text = "単回帰（二変量正規分布集団の）における切片と係数、目的変数の推測"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'refButton7
        '
        Me.refButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refButton7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.refButton7.Location = New System.Drawing.Point(272, 248)
        Me.refButton7.Name = "refButton7"
        Me.refButton7.Size = New System.Drawing.Size(88, 24)
        Me.refButton7.TabIndex = 77
        Me.refButton7.Text = "説明書を見る"
        '
        'EndButton7
        '
        Me.EndButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndButton7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EndButton7.Location = New System.Drawing.Point(392, 248)
        Me.EndButton7.Name = "EndButton7"
        Me.EndButton7.Size = New System.Drawing.Size(80, 24)
        Me.EndButton7.TabIndex = 76
        Me.EndButton7.Text = "終了する"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(328, 24)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "(メニュー画面)　以下からツールを選んでください"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage6.Controls.Add(Me.refButton6)
        Me.TabPage6.Controls.Add(Me.ButtonExtra4)
        Me.TabPage6.Controls.Add(Me.ButtonExtra3)
        Me.TabPage6.Controls.Add(Me.ButtonExtra2)
        Me.TabPage6.Controls.Add(Me.ButtonExtra1)
        Me.TabPage6.Controls.Add(Me.EndButtonExtra)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Location = New System.Drawing.Point(4, 34)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(640, 290)
        Me.TabPage6.TabIndex = 5
        '
        'refButton6
        '
        Me.refButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refButton6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.refButton6.Location = New System.Drawing.Point(224, 248)
        Me.refButton6.Name = "refButton6"
        Me.refButton6.Size = New System.Drawing.Size(88, 24)
        Me.refButton6.TabIndex = 81
        Me.refButton6.Text = "説明書を見る"
        Me.refButton6.Visible = False
        '
        'ButtonExtra4
        '
        Me.ButtonExtra4.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.ButtonExtra4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonExtra4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExtra4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonExtra4.Location = New System.Drawing.Point(121, 202)
        Me.ButtonExtra4.Name = "ButtonExtra4"
        Me.ButtonExtra4.Size = New System.Drawing.Size(407, 26)
        Me.ButtonExtra4.TabIndex = 80
        Me.ButtonExtra4.UseVisualStyleBackColor = False
        Me.ButtonExtra4.Visible = False
        '
        'ButtonExtra3
        '
        Me.ButtonExtra3.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.ButtonExtra3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonExtra3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExtra3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonExtra3.Location = New System.Drawing.Point(121, 154)
        Me.ButtonExtra3.Name = "ButtonExtra3"
        Me.ButtonExtra3.Size = New System.Drawing.Size(407, 26)
        Me.ButtonExtra3.TabIndex = 79
        Me.ButtonExtra3.Text = "正規近似を用いた、対数オッズ比のベイズ推測"
        Me.ButtonExtra3.UseVisualStyleBackColor = False
        Me.ButtonExtra3.Visible = False
        '
        'ButtonExtra2
        '
        Me.ButtonExtra2.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.ButtonExtra2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonExtra2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExtra2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonExtra2.Location = New System.Drawing.Point(121, 106)
        Me.ButtonExtra2.Name = "ButtonExtra2"
        Me.ButtonExtra2.Size = New System.Drawing.Size(407, 26)
        Me.ButtonExtra2.TabIndex = 78
        Me.ButtonExtra2.Text = "正規近似を用いた、二つの割合の差のベイズ推測"
        Me.ButtonExtra2.UseVisualStyleBackColor = False
        Me.ButtonExtra2.Visible = False
        '
        'ButtonExtra1
        '
        Me.ButtonExtra1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.ButtonExtra1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonExtra1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExtra1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonExtra1.Location = New System.Drawing.Point(121, 56)
        Me.ButtonExtra1.Name = "ButtonExtra1"
        Me.ButtonExtra1.Size = New System.Drawing.Size(408, 26)
        Me.ButtonExtra1.TabIndex = 77
        Me.ButtonExtra1.Text = "複数回のベルヌーイ試行を行った際の、割合のベイズ推測"
        Me.ButtonExtra1.UseVisualStyleBackColor = False
        Me.ButtonExtra1.Visible = False
        '
        'EndButtonExtra
        '
        Me.EndButtonExtra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndButtonExtra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndButtonExtra.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EndButtonExtra.Location = New System.Drawing.Point(344, 248)
        Me.EndButtonExtra.Name = "EndButtonExtra"
        Me.EndButtonExtra.Size = New System.Drawing.Size(80, 24)
        Me.EndButtonExtra.TabIndex = 76
        Me.EndButtonExtra.Text = "終了する"
        Me.EndButtonExtra.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(328, 24)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "(メニュー画面)　以下からツールを選んでください"
        Me.Label5.Visible = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage8.Controls.Add(Me.Label7)
        Me.TabPage8.Controls.Add(Me.Button25)
        Me.TabPage8.Controls.Add(Me.Button26)
        Me.TabPage8.Controls.Add(Me.Button24)
        Me.TabPage8.Controls.Add(Me.Button23)
        Me.TabPage8.Location = New System.Drawing.Point(4, 34)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(640, 290)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "対数正規"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Pink
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button24.Location = New System.Drawing.Point(85, 105)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(468, 26)
        Me.Button24.TabIndex = 70
        Me.Button24.Text = "対数正規母集団の平均を推測する"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Khaki
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button23.Location = New System.Drawing.Point(85, 56)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(468, 26)
        Me.Button23.TabIndex = 69
        Me.Button23.Text = "対数正規母集団の中央値を推測する"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button25.Location = New System.Drawing.Point(272, 248)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(88, 24)
        Me.Button25.TabIndex = 79
        Me.Button25.Text = "説明書を見る"
        '
        'Button26
        '
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.Location = New System.Drawing.Point(392, 248)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(80, 24)
        Me.Button26.TabIndex = 78
        Me.Button26.Text = "終了する"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(328, 24)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "(メニュー画面)　以下からツールを選んでください"
        '
        'Sagyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(644, 321)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(680, 360)
        Me.Name = "Sagyo"
        Me.Text = "B.I.T. 1.6 Menu : 正規分布のベイズ推測ツール選択画面"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents EndButton1 As Button
    Friend WithEvents EndButton2 As Button
    Friend WithEvents EndButton3 As Button
    Friend WithEvents EndButton4 As Button
    Friend WithEvents refButton2 As Button
    Friend WithEvents refButton3 As Button
    Friend WithEvents refButton4 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents LabelExtra1 As Label
    Friend WithEvents refButton1 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents EndButton5 As Button
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents ButtonExtra4 As Button
    Friend WithEvents ButtonExtra3 As Button
    Friend WithEvents ButtonExtra2 As Button
    Friend WithEvents ButtonExtra1 As Button
    Friend WithEvents EndButtonExtra As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents refButton5 As Button
    Friend WithEvents switchP1 As Button
    Friend WithEvents switchP2 As Button
    Friend WithEvents switchP3 As Button
    Friend WithEvents switchP4 As Button
    Friend WithEvents switchP5 As Button
    Friend WithEvents refButton6 As Button
End Class
