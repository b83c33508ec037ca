<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents heihouwaBar As System.Windows.Forms.TrackBar
    Friend WithEvents maeshakuBar As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LabelMaeJiyudo As System.Windows.Forms.Label
    Friend WithEvents LabelMaeshaku As System.Windows.Forms.Label
    Friend WithEvents LabelJigojiyudo As System.Windows.Forms.Label
    Friend WithEvents LabelJigoshaku As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents yokoScaleBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ChuiLabel As System.Windows.Forms.Label
    Friend WithEvents LabelSaidai As System.Windows.Forms.Label
    Friend WithEvents LabelHanbun As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents probValue As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents LabelPost As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ButtonVer As System.Windows.Forms.Button
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Panelmid As System.Windows.Forms.Panel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelJogen = New System.Windows.Forms.Panel()
        Me.heihouwaBar = New System.Windows.Forms.TrackBar()
        Me.maeshakuBar = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonVer = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.yokoScaleBar = New System.Windows.Forms.TrackBar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LabelMaeJiyudo = New System.Windows.Forms.Label()
        Me.LabelMaeshaku = New System.Windows.Forms.Label()
        Me.LabelJigojiyudo = New System.Windows.Forms.Label()
        Me.LabelJigoshaku = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ChuiLabel = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.LabelSaidai = New System.Windows.Forms.Label()
        Me.LabelHanbun = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.LabelPost = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.probValue = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.switch = New System.Windows.Forms.Button()
        Me.LabelDOF = New System.Windows.Forms.Label()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(450, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 1)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(450, 300)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 1)
        Me.Panel2.TabIndex = 12
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(450, 50)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 254)
        Me.Panel3.TabIndex = 13
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(950, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 254)
        Me.Panel4.TabIndex = 14
        '
        'PanelJogen
        '
        Me.PanelJogen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelJogen.Location = New System.Drawing.Point(450, 50)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 24
        '
        'heihouwaBar
        '
        Me.heihouwaBar.AutoSize = False
        Me.heihouwaBar.LargeChange = 1
        Me.heihouwaBar.Location = New System.Drawing.Point(208, 271)
        Me.heihouwaBar.Maximum = 1000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar.TabIndex = 68
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 1
        '
        'maeshakuBar
        '
        Me.maeshakuBar.AutoSize = False
        Me.maeshakuBar.LargeChange = 1
        Me.maeshakuBar.Location = New System.Drawing.Point(208, 195)
        Me.maeshakuBar.Maximum = 1000
        Me.maeshakuBar.Minimum = 1
        Me.maeshakuBar.Name = "maeshakuBar"
        Me.maeshakuBar.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar.TabIndex = 66
        Me.maeshakuBar.TickFrequency = 40
        Me.maeshakuBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar.Value = 1
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 198)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 16)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "事前分布の尺度母数λ"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(168, 16)
        Me.Label14.TabIndex = 62
        Me.Label14.Text = "事前分布の自由度ν"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 271)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 32)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "観測値と既知の平均との差の平方和　　S"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 239)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(164, 16)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "観測値標本数　ｎ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(178, 239)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {27, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 58
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(152, 88)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 57
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(152, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 56
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(168, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 64)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "分散σ  についての事前情報が自然共役事前分布(自由度ν 、尺度母数λ  の逆カイ二乗分布)として得られている場合"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(168, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 40)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "分散σ  についての事前情報が全く得られていない場合"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 24)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "説明書を見る"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 24)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "Menuにもどる"
        '
        'ButtonVer
        '
        Me.ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonVer.Location = New System.Drawing.Point(0, 48)
        Me.ButtonVer.Name = "ButtonVer"
        Me.ButtonVer.Size = New System.Drawing.Size(104, 24)
        Me.ButtonVer.TabIndex = 51
        Me.ButtonVer.Text = "バージョン情報"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "note"
        '
        'yokoScaleBar
        '
        Me.yokoScaleBar.Location = New System.Drawing.Point(208, 320)
        Me.yokoScaleBar.Maximum = 6
        Me.yokoScaleBar.Name = "yokoScaleBar"
        Me.yokoScaleBar.Size = New System.Drawing.Size(230, 45)
        Me.yokoScaleBar.TabIndex = 69
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(168, 196)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 24)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(168, 271)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 24)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "1"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(178, 164)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {27, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown1.TabIndex = 74
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(144, 408)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "（赤線）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(144, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "（青線）"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 398)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 32)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "母集団の分散の事後分布"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 366)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 32)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "母集団の分散の事前分布"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(352, 408)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(352, 376)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 114
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(288, 408)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 113
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(288, 376)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 112
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(240, 408)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 111
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(240, 376)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "（"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(192, 376)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "："
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(48, 440)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(390, 16)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 440)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "（Χ"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(24, 432)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 16)
        Me.Label28.TabIndex = 120
        Me.Label28.Text = "－２"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(216, 371)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 122
        Me.Label29.Text = "－２"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(200, 376)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "Χ"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(216, 404)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "－２"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(200, 408)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "Χ"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(192, 408)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 16)
        Me.Label31.TabIndex = 123
        Me.Label31.Text = "："
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(294, 103)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(12, 8)
        Me.Label27.TabIndex = 126
        Me.Label27.Text = "0"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(388, 102)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(8, 8)
        Me.Label32.TabIndex = 127
        Me.Label32.Text = "0"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(215, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 8)
        Me.Label33.TabIndex = 128
        Me.Label33.Text = "2"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(139, 174)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 8)
        Me.Label34.TabIndex = 129
        Me.Label34.Text = "0"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(157, 208)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 8)
        Me.Label35.TabIndex = 130
        Me.Label35.Text = "0"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(214, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 8)
        Me.Label12.TabIndex = 131
        Me.Label12.Text = "2"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(111, 287)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 8)
        Me.Label18.TabIndex = 132
        Me.Label18.Text = "2"
        '
        'LabelMaeJiyudo
        '
        Me.LabelMaeJiyudo.Location = New System.Drawing.Point(256, 376)
        Me.LabelMaeJiyudo.Name = "LabelMaeJiyudo"
        Me.LabelMaeJiyudo.Size = New System.Drawing.Size(24, 16)
        Me.LabelMaeJiyudo.TabIndex = 133
        Me.LabelMaeJiyudo.Text = "1"
        Me.LabelMaeJiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMaeshaku
        '
        Me.LabelMaeshaku.Location = New System.Drawing.Point(304, 376)
        Me.LabelMaeshaku.Name = "LabelMaeshaku"
        Me.LabelMaeshaku.Size = New System.Drawing.Size(48, 16)
        Me.LabelMaeshaku.TabIndex = 134
        Me.LabelMaeshaku.Text = "0"
        Me.LabelMaeshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigojiyudo
        '
        Me.LabelJigojiyudo.Location = New System.Drawing.Point(256, 408)
        Me.LabelJigojiyudo.Name = "LabelJigojiyudo"
        Me.LabelJigojiyudo.Size = New System.Drawing.Size(24, 16)
        Me.LabelJigojiyudo.TabIndex = 135
        Me.LabelJigojiyudo.Text = "2"
        Me.LabelJigojiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigoshaku
        '
        Me.LabelJigoshaku.Location = New System.Drawing.Point(304, 408)
        Me.LabelJigoshaku.Name = "LabelJigoshaku"
        Me.LabelJigoshaku.Size = New System.Drawing.Size(48, 16)
        Me.LabelJigoshaku.TabIndex = 136
        Me.LabelJigoshaku.Text = "0"
        Me.LabelJigoshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(0, 328)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(208, 23)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "グラフ横軸のスケールを変える"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(216, 352)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "1"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(256, 352)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(288, 352)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 140
        Me.Label39.Text = "10"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(320, 352)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 141
        Me.Label40.Text = "20"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(352, 352)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 142
        Me.Label41.Text = "50"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(384, 352)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 143
        Me.Label42.Text = "100"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(416, 352)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 144
        Me.Label43.Text = "500"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(448, 304)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 16)
        Me.Label44.TabIndex = 160
        Me.Label44.Text = "0"
        '
        'ChuiLabel
        '
        Me.ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChuiLabel.ForeColor = System.Drawing.Color.Red
        Me.ChuiLabel.Location = New System.Drawing.Point(528, 376)
        Me.ChuiLabel.Name = "ChuiLabel"
        Me.ChuiLabel.Size = New System.Drawing.Size(454, 16)
        Me.ChuiLabel.TabIndex = 161
        Me.ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
        Me.ChuiLabel.Visible = False
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(568, 320)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 163
        Me.TrackBarJogen.TickFrequency = 5
        '
        'LabelSaidai
        '
        Me.LabelSaidai.Location = New System.Drawing.Point(920, 304)
        Me.LabelSaidai.Name = "LabelSaidai"
        Me.LabelSaidai.Size = New System.Drawing.Size(40, 16)
        Me.LabelSaidai.TabIndex = 164
        Me.LabelSaidai.Text = "1"
        Me.LabelSaidai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelHanbun
        '
        Me.LabelHanbun.Location = New System.Drawing.Point(680, 304)
        Me.LabelHanbun.Name = "LabelHanbun"
        Me.LabelHanbun.Size = New System.Drawing.Size(40, 16)
        Me.LabelHanbun.TabIndex = 165
        Me.LabelHanbun.Text = "0.5"
        Me.LabelHanbun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(720, 440)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(182, 18)
        Me.Label53.TabIndex = 216
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(672, 440)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(48, 18)
        Me.Label203.TabIndex = 215
        Me.Label203.Text = "0"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(648, 440)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 18)
        Me.Label55.TabIndex = 214
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(627, 440)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(21, 18)
        Me.Label202.TabIndex = 213
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPost
        '
        Me.LabelPost.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPost.Location = New System.Drawing.Point(896, 440)
        Me.LabelPost.Name = "LabelPost"
        Me.LabelPost.Size = New System.Drawing.Size(80, 17)
        Me.LabelPost.TabIndex = 212
        Me.LabelPost.Text = "0"
        Me.LabelPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(720, 408)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(182, 18)
        Me.Label46.TabIndex = 210
        Me.Label46.Text = "の範囲で存在する確率≒"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(672, 408)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(48, 18)
        Me.Label201.TabIndex = 209
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(648, 408)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 18)
        Me.Label48.TabIndex = 208
        Me.Label48.Text = "と"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(630, 408)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(18, 18)
        Me.Label200.TabIndex = 207
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(896, 408)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(80, 17)
        Me.probValue.TabIndex = 206
        Me.probValue.Text = "0"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(387, 440)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(238, 23)
        Me.Label58.TabIndex = 205
        Me.Label58.Text = "事後分布で分散σ　が"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(390, 408)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(236, 23)
        Me.Label59.TabIndex = 204
        Me.Label59.Text = "事前分布で分散σ　が"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(536, 328)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(32, 16)
        Me.LabelJogen.TabIndex = 219
        Me.LabelJogen.Text = "0"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(450, 328)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(86, 16)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "範囲上限"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(597, 436)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(8, 12)
        Me.Label45.TabIndex = 252
        Me.Label45.Text = "２"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(598, 404)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(8, 12)
        Me.Label47.TabIndex = 253
        Me.Label47.Text = "２"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 261
        Me.Button5.Text = "初期表示"
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 266
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 268
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 139)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 269
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'LabelDOF
        '
        Me.LabelDOF.Location = New System.Drawing.Point(9, 456)
        Me.LabelDOF.Name = "LabelDOF"
        Me.LabelDOF.Size = New System.Drawing.Size(390, 16)
        Me.LabelDOF.TabIndex = 270
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 476)
        Me.Controls.Add(Me.LabelDOF)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.LabelPost)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.probValue)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.LabelHanbun)
        Me.Controls.Add(Me.LabelSaidai)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.ChuiLabel)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.LabelJigoshaku)
        Me.Controls.Add(Me.LabelJigojiyudo)
        Me.Controls.Add(Me.LabelMaeshaku)
        Me.Controls.Add(Me.LabelMaeJiyudo)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.yokoScaleBar)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.maeshakuBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ButtonVer)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelJogen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 515)
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.Text = "正規母集団の平均が既知で、分散を推測"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
