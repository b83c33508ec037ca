Partial Class Form8
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PanelJogen = New System.Windows.Forms.Panel
        Me.heihouwaBar = New System.Windows.Forms.TrackBar
        Me.maeshakuBar = New System.Windows.Forms.TrackBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonVer = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.yokoScaleBar = New System.Windows.Forms.TrackBar
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabelMaeJiyudo = New System.Windows.Forms.Label
        Me.LabelMaeshaku = New System.Windows.Forms.Label
        Me.LabelJigojiyudo = New System.Windows.Forms.Label
        Me.LabelJigoshaku = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.ChuiLabel = New System.Windows.Forms.Label
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar
        Me.LabelSaidai = New System.Windows.Forms.Label
        Me.LabelHanbun = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.LabelPost = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.probValue = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.LabelJogen = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.heihouwaBar2 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.maeshakuBar2 = New System.Windows.Forms.TrackBar
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.LabelmaeFchi = New System.Windows.Forms.Label
        Me.LabelFchi = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Labeljigo4 = New System.Windows.Forms.Label
        Me.Labeljigo3 = New System.Windows.Forms.Label
        Me.Labeljigo2 = New System.Windows.Forms.Label
        Me.Labeljigo1 = New System.Windows.Forms.Label
        Me.Labeljigo7 = New System.Windows.Forms.Label
        Me.Labeljigo5 = New System.Windows.Forms.Label
        Me.Labeljigo6 = New System.Windows.Forms.Label
        Me.Labeljigo8 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.ButtonPO = New System.Windows.Forms.Button
        Me.Panelmid = New System.Windows.Forms.Panel
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.switch = New System.Windows.Forms.Button
        Me.Label117L = New System.Windows.Forms.Label
        Me.Label116L = New System.Windows.Forms.Label
        Me.LabelXin = New System.Windows.Forms.Label
        Me.LabelLumdaNyu = New System.Windows.Forms.Label
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.heihouwaBar.Location = New System.Drawing.Point(210, 528)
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
        Me.maeshakuBar.Location = New System.Drawing.Point(210, 285)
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
        Me.Label15.Location = New System.Drawing.Point(144, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(204, 424)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 58
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(124, 109)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 57
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(124, 52)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 56
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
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
        Me.yokoScaleBar.Location = New System.Drawing.Point(640, 382)
        Me.yokoScaleBar.Maximum = 6
        Me.yokoScaleBar.Name = "yokoScaleBar"
        Me.yokoScaleBar.Size = New System.Drawing.Size(230, 45)
        Me.yokoScaleBar.TabIndex = 69
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(168, 285)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(170, 528)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 16)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(204, 205)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {26, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown1.TabIndex = 74
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(805, 614)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 16)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "（赤線）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(803, 582)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 16)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "（青線）"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(965, 614)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(965, 582)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 114
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(921, 614)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(12, 16)
        Me.Label23.TabIndex = 113
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(921, 582)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(12, 16)
        Me.Label22.TabIndex = 112
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(881, 614)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 111
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(881, 582)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "（"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(849, 582)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "："
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(616, 642)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(248, 16)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "(F(ｍ，ｎ)は自由度ｍ、ｎのF分布)"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(859, 582)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 16)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "F"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(857, 614)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "F"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(849, 614)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 16)
        Me.Label31.TabIndex = 123
        Me.Label31.Text = "："
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(382, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 8)
        Me.Label12.TabIndex = 131
        Me.Label12.Text = "2"
        '
        'LabelMaeJiyudo
        '
        Me.LabelMaeJiyudo.Location = New System.Drawing.Point(897, 582)
        Me.LabelMaeJiyudo.Name = "LabelMaeJiyudo"
        Me.LabelMaeJiyudo.Size = New System.Drawing.Size(24, 16)
        Me.LabelMaeJiyudo.TabIndex = 133
        Me.LabelMaeJiyudo.Text = "1"
        Me.LabelMaeJiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMaeshaku
        '
        Me.LabelMaeshaku.Location = New System.Drawing.Point(941, 582)
        Me.LabelMaeshaku.Name = "LabelMaeshaku"
        Me.LabelMaeshaku.Size = New System.Drawing.Size(24, 15)
        Me.LabelMaeshaku.TabIndex = 134
        Me.LabelMaeshaku.Text = "0"
        Me.LabelMaeshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigojiyudo
        '
        Me.LabelJigojiyudo.Location = New System.Drawing.Point(897, 614)
        Me.LabelJigojiyudo.Name = "LabelJigojiyudo"
        Me.LabelJigojiyudo.Size = New System.Drawing.Size(24, 16)
        Me.LabelJigojiyudo.TabIndex = 135
        Me.LabelJigojiyudo.Text = "1"
        Me.LabelJigojiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigoshaku
        '
        Me.LabelJigoshaku.Location = New System.Drawing.Point(941, 614)
        Me.LabelJigoshaku.Name = "LabelJigoshaku"
        Me.LabelJigoshaku.Size = New System.Drawing.Size(24, 15)
        Me.LabelJigoshaku.TabIndex = 136
        Me.LabelJigoshaku.Text = "0"
        Me.LabelJigoshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(488, 390)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 23)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "グラフ横軸のスケールを変える"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(648, 414)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "1"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(688, 414)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(720, 414)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 140
        Me.Label39.Text = "10"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(752, 414)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 141
        Me.Label40.Text = "20"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(784, 414)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 142
        Me.Label41.Text = "50"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(816, 414)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 143
        Me.Label42.Text = "100"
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
        Me.ChuiLabel.Location = New System.Drawing.Point(520, 364)
        Me.ChuiLabel.Name = "ChuiLabel"
        Me.ChuiLabel.Size = New System.Drawing.Size(459, 16)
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
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(695, 510)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(48, 18)
        Me.Label203.TabIndex = 215
        Me.Label203.Text = "0"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPost
        '
        Me.LabelPost.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPost.Location = New System.Drawing.Point(912, 530)
        Me.LabelPost.Name = "LabelPost"
        Me.LabelPost.Size = New System.Drawing.Size(64, 17)
        Me.LabelPost.TabIndex = 212
        Me.LabelPost.Text = "0"
        Me.LabelPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(695, 438)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(48, 18)
        Me.Label201.TabIndex = 209
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(912, 458)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(64, 17)
        Me.probValue.TabIndex = 206
        Me.probValue.Text = "0"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(460, 458)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(196, 23)
        Me.Label59.TabIndex = 204
        Me.Label59.Text = "⇒事前分布で分散σ /σ　が"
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
        Me.Label49.Location = New System.Drawing.Point(459, 328)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 16)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "範囲上限"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(100, 533)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(12, 8)
        Me.Label47.TabIndex = 239
        Me.Label47.Text = "2"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(87, 293)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(16, 8)
        Me.Label50.TabIndex = 238
        Me.Label50.Text = "01"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(179, 213)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(16, 8)
        Me.Label51.TabIndex = 237
        Me.Label51.Text = "01"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(99, 547)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(12, 8)
        Me.Label52.TabIndex = 235
        Me.Label52.Text = "1"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(128, 489)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 8)
        Me.Label54.TabIndex = 234
        Me.Label54.Text = "2"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(98, 613)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(8, 8)
        Me.Label56.TabIndex = 233
        Me.Label56.Text = "2"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(11, 285)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(141, 16)
        Me.Label62.TabIndex = 223
        Me.Label62.Text = "尺度母数λ"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 205)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(184, 16)
        Me.Label63.TabIndex = 222
        Me.Label63.Text = "事前分布①´´の自由度 ν"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(12, 424)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(172, 16)
        Me.Label65.TabIndex = 220
        Me.Label65.Text = "観測値標本数　ｎ"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(386, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 8)
        Me.Label10.TabIndex = 244
        Me.Label10.Text = "2"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(345, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 8)
        Me.Label11.TabIndex = 245
        Me.Label11.Text = "2"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(158, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 8)
        Me.Label13.TabIndex = 246
        Me.Label13.Text = "01"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(342, 108)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 8)
        Me.Label14.TabIndex = 247
        Me.Label14.Text = "1"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(403, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 8)
        Me.Label18.TabIndex = 248
        Me.Label18.Text = "2"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(192, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 8)
        Me.Label27.TabIndex = 249
        Me.Label27.Text = "02"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(848, 414)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 250
        Me.Label32.Text = "500"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(620, 472)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 12)
        Me.Label34.TabIndex = 252
        Me.Label34.Text = "01"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(624, 528)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 12)
        Me.Label35.TabIndex = 253
        Me.Label35.Text = "2"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown3.Location = New System.Drawing.Point(204, 478)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown3.TabIndex = 254
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(14, 480)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(170, 16)
        Me.Label33.TabIndex = 255
        Me.Label33.Text = "観測値標本数　ｎ"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(100, 602)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(12, 8)
        Me.Label43.TabIndex = 259
        Me.Label43.Text = "2"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(170, 597)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(44, 16)
        Me.Label61.TabIndex = 257
        Me.Label61.Text = "0"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar2
        '
        Me.heihouwaBar2.AutoSize = False
        Me.heihouwaBar2.LargeChange = 1
        Me.heihouwaBar2.Location = New System.Drawing.Point(210, 597)
        Me.heihouwaBar2.Maximum = 1000
        Me.heihouwaBar2.Minimum = 1
        Me.heihouwaBar2.Name = "heihouwaBar2"
        Me.heihouwaBar2.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar2.TabIndex = 256
        Me.heihouwaBar2.TickFrequency = 100
        Me.heihouwaBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2.Value = 1
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.White
        Me.NumericUpDown4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown4.Location = New System.Drawing.Point(204, 229)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {26, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.ReadOnly = True
        Me.NumericUpDown4.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown4.TabIndex = 260
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(180, 237)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 8)
        Me.Label57.TabIndex = 262
        Me.Label57.Text = "02"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 229)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(188, 16)
        Me.Label60.TabIndex = 261
        Me.Label60.Text = "事前分布②´´の自由度 ν"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(90, 362)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 8)
        Me.Label66.TabIndex = 266
        Me.Label66.Text = "02"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(14, 354)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(138, 16)
        Me.Label67.TabIndex = 265
        Me.Label67.Text = "尺度母数λ"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(168, 350)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 16)
        Me.Label68.TabIndex = 264
        Me.Label68.Text = "0"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeshakuBar2
        '
        Me.maeshakuBar2.AutoSize = False
        Me.maeshakuBar2.LargeChange = 1
        Me.maeshakuBar2.Location = New System.Drawing.Point(210, 354)
        Me.maeshakuBar2.Maximum = 1000
        Me.maeshakuBar2.Minimum = 1
        Me.maeshakuBar2.Name = "maeshakuBar2"
        Me.maeshakuBar2.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar2.TabIndex = 263
        Me.maeshakuBar2.TickFrequency = 40
        Me.maeshakuBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar2.Value = 1
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(125, 433)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 8)
        Me.Label69.TabIndex = 267
        Me.Label69.Text = "1"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(144, 100)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(288, 80)
        Me.Label70.TabIndex = 268
        Me.Label70.Text = "2つの正規母集団①②の分散σ　　,σ　　の事前情報が自然共役事前分布(σ　　,σ　　　はそれぞれ自由度ν 　,ν　 " & _
            " ,尺度母数λ 　,λ 　 の逆χ二乗分布に従う)①´´②´´)として得られている場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(144, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(288, 32)
        Me.Label9.TabIndex = 269
        Me.Label9.Text = "2つの正規母集団①②の分散 についての事前情報が得られていない場合"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(399, 123)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 8)
        Me.Label71.TabIndex = 271
        Me.Label71.Text = "02"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(363, 114)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(8, 8)
        Me.Label72.TabIndex = 270
        Me.Label72.Text = "2"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(302, 137)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 8)
        Me.Label73.TabIndex = 275
        Me.Label73.Text = "02"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(361, 122)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 8)
        Me.Label74.TabIndex = 274
        Me.Label74.Text = "01"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(268, 137)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 8)
        Me.Label75.TabIndex = 273
        Me.Label75.Text = "01"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(8, 269)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(116, 16)
        Me.Label76.TabIndex = 277
        Me.Label76.Text = "事前分布①´´の"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(8, 338)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(112, 16)
        Me.Label77.TabIndex = 278
        Me.Label77.Text = "事前分布②´´の"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(8, 408)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(116, 16)
        Me.Label78.TabIndex = 279
        Me.Label78.Text = "正規母集団①の"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(8, 464)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(116, 16)
        Me.Label79.TabIndex = 280
        Me.Label79.Text = "正規母集団②の"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(749, 438)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(147, 18)
        Me.Label48.TabIndex = 285
        Me.Label48.Text = "以下の値を取る確率"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(752, 510)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(144, 18)
        Me.Label53.TabIndex = 286
        Me.Label53.Text = "以下の値を取る確率"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(456, 438)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(200, 18)
        Me.Label46.TabIndex = 287
        Me.Label46.Text = "(σ　λ　ν　)/(σ　λ　ν　)が"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(752, 458)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(160, 18)
        Me.Label55.TabIndex = 288
        Me.Label55.Text = "以下の値を取る確率≒"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(752, 530)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(160, 18)
        Me.Label80.TabIndex = 289
        Me.Label80.Text = "以下の値を取る確率≒"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeFchi
        '
        Me.LabelmaeFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeFchi.Location = New System.Drawing.Point(691, 458)
        Me.LabelmaeFchi.Name = "LabelmaeFchi"
        Me.LabelmaeFchi.Size = New System.Drawing.Size(56, 20)
        Me.LabelmaeFchi.TabIndex = 290
        '
        'LabelFchi
        '
        Me.LabelFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelFchi.Location = New System.Drawing.Point(691, 530)
        Me.LabelFchi.Name = "LabelFchi"
        Me.LabelFchi.Size = New System.Drawing.Size(56, 20)
        Me.LabelFchi.TabIndex = 291
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(460, 530)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(196, 23)
        Me.Label58.TabIndex = 292
        Me.Label58.Text = "⇒事後分布で分散σ /σ　が"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(620, 540)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(12, 12)
        Me.Label81.TabIndex = 295
        Me.Label81.Text = "1"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(592, 540)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(12, 12)
        Me.Label82.TabIndex = 294
        Me.Label82.Text = "2"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(624, 458)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(8, 12)
        Me.Label83.TabIndex = 297
        Me.Label83.Text = "2"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(596, 458)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(8, 12)
        Me.Label84.TabIndex = 296
        Me.Label84.Text = "2"
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(596, 528)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(8, 12)
        Me.Label85.TabIndex = 298
        Me.Label85.Text = "2"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(588, 472)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 12)
        Me.Label86.TabIndex = 300
        Me.Label86.Text = "02"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(476, 516)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(8, 12)
        Me.Label87.TabIndex = 299
        Me.Label87.Text = "2"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(476, 446)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(16, 8)
        Me.Label88.TabIndex = 301
        Me.Label88.Text = "02"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(456, 508)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 18)
        Me.Label8.TabIndex = 302
        Me.Label8.Text = "(σ　λ　ν　)/(σ　λ　ν　)が"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(500, 446)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 8)
        Me.Label89.TabIndex = 303
        Me.Label89.Text = "01"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(524, 446)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(16, 8)
        Me.Label90.TabIndex = 304
        Me.Label90.Text = "02"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(620, 448)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(16, 8)
        Me.Label91.TabIndex = 305
        Me.Label91.Text = "01"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(596, 448)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 8)
        Me.Label92.TabIndex = 306
        Me.Label92.Text = "02"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(568, 448)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 8)
        Me.Label93.TabIndex = 307
        Me.Label93.Text = "01"
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(500, 516)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(8, 12)
        Me.Label94.TabIndex = 308
        Me.Label94.Text = "1"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(572, 436)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(8, 12)
        Me.Label95.TabIndex = 310
        Me.Label95.Text = "２"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(476, 436)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(8, 12)
        Me.Label96.TabIndex = 309
        Me.Label96.Text = "２"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(620, 516)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(8, 12)
        Me.Label97.TabIndex = 314
        Me.Label97.Text = "1"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(528, 516)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(8, 12)
        Me.Label98.TabIndex = 313
        Me.Label98.Text = "2"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(596, 516)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(8, 12)
        Me.Label99.TabIndex = 312
        Me.Label99.Text = "2"
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(572, 516)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(8, 12)
        Me.Label100.TabIndex = 311
        Me.Label100.Text = "1"
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(572, 504)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(8, 12)
        Me.Label101.TabIndex = 316
        Me.Label101.Text = "２"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(476, 504)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(8, 12)
        Me.Label102.TabIndex = 315
        Me.Label102.Text = "２"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(284, 472)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 18)
        Me.Label5.TabIndex = 317
        Me.Label5.Text = "λ ="
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(284, 494)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 18)
        Me.Label16.TabIndex = 318
        Me.Label16.Text = "λ ="
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(284, 444)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 18)
        Me.Label28.TabIndex = 319
        Me.Label28.Text = "ν ="
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(284, 422)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 18)
        Me.Label29.TabIndex = 320
        Me.Label29.Text = "ν ="
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(320, 472)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(12, 16)
        Me.Label104.TabIndex = 322
        Me.Label104.Text = "S"
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(320, 496)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(12, 16)
        Me.Label105.TabIndex = 323
        Me.Label105.Text = "S"
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(332, 472)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(12, 8)
        Me.Label103.TabIndex = 324
        Me.Label103.Text = "2"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(332, 506)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(12, 8)
        Me.Label106.TabIndex = 325
        Me.Label106.Text = "2"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(332, 496)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(12, 8)
        Me.Label107.TabIndex = 326
        Me.Label107.Text = "2"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(332, 482)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(12, 8)
        Me.Label108.TabIndex = 327
        Me.Label108.Text = "1"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(296, 434)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(12, 8)
        Me.Label109.TabIndex = 328
        Me.Label109.Text = "1"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(296, 482)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(12, 8)
        Me.Label110.TabIndex = 329
        Me.Label110.Text = "1"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(329, 453)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(8, 8)
        Me.Label111.TabIndex = 330
        Me.Label111.Text = "2"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(296, 453)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(8, 8)
        Me.Label112.TabIndex = 331
        Me.Label112.Text = "2"
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(320, 444)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(36, 16)
        Me.Label113.TabIndex = 332
        Me.Label113.Text = "ｎ -1"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(320, 422)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(36, 16)
        Me.Label114.TabIndex = 333
        Me.Label114.Text = "ｎ -1"
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(330, 432)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(12, 8)
        Me.Label115.TabIndex = 334
        Me.Label115.Text = "1"
        '
        'Labeljigo4
        '
        Me.Labeljigo4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo4.Location = New System.Drawing.Point(344, 496)
        Me.Labeljigo4.Name = "Labeljigo4"
        Me.Labeljigo4.Size = New System.Drawing.Size(32, 16)
        Me.Labeljigo4.TabIndex = 335
        Me.Labeljigo4.Text = "+λ"
        '
        'Labeljigo3
        '
        Me.Labeljigo3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo3.Location = New System.Drawing.Point(344, 474)
        Me.Labeljigo3.Name = "Labeljigo3"
        Me.Labeljigo3.Size = New System.Drawing.Size(32, 16)
        Me.Labeljigo3.TabIndex = 336
        Me.Labeljigo3.Text = "+λ"
        '
        'Labeljigo2
        '
        Me.Labeljigo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo2.Location = New System.Drawing.Point(356, 444)
        Me.Labeljigo2.Name = "Labeljigo2"
        Me.Labeljigo2.Size = New System.Drawing.Size(32, 16)
        Me.Labeljigo2.TabIndex = 337
        Me.Labeljigo2.Text = "+ν"
        '
        'Labeljigo1
        '
        Me.Labeljigo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo1.Location = New System.Drawing.Point(356, 422)
        Me.Labeljigo1.Name = "Labeljigo1"
        Me.Labeljigo1.Size = New System.Drawing.Size(32, 16)
        Me.Labeljigo1.TabIndex = 338
        Me.Labeljigo1.Text = "+ν"
        '
        'Labeljigo7
        '
        Me.Labeljigo7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo7.Location = New System.Drawing.Point(367, 482)
        Me.Labeljigo7.Name = "Labeljigo7"
        Me.Labeljigo7.Size = New System.Drawing.Size(16, 8)
        Me.Labeljigo7.TabIndex = 339
        Me.Labeljigo7.Text = "01"
        '
        'Labeljigo5
        '
        Me.Labeljigo5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo5.Location = New System.Drawing.Point(377, 429)
        Me.Labeljigo5.Name = "Labeljigo5"
        Me.Labeljigo5.Size = New System.Drawing.Size(16, 8)
        Me.Labeljigo5.TabIndex = 340
        Me.Labeljigo5.Text = "01"
        '
        'Labeljigo6
        '
        Me.Labeljigo6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo6.Location = New System.Drawing.Point(377, 451)
        Me.Labeljigo6.Name = "Labeljigo6"
        Me.Labeljigo6.Size = New System.Drawing.Size(16, 8)
        Me.Labeljigo6.TabIndex = 341
        Me.Labeljigo6.Text = "02"
        '
        'Labeljigo8
        '
        Me.Labeljigo8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljigo8.Location = New System.Drawing.Point(367, 504)
        Me.Labeljigo8.Name = "Labeljigo8"
        Me.Labeljigo8.Size = New System.Drawing.Size(16, 8)
        Me.Labeljigo8.TabIndex = 342
        Me.Labeljigo8.Text = "02"
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(459, 580)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(342, 18)
        Me.Label124.TabIndex = 343
        Me.Label124.Text = "分散の比(σ　λ　ν　)/(σ　λ　ν　)の事前分布"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(459, 612)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(342, 18)
        Me.Label125.TabIndex = 344
        Me.Label125.Text = "分散の比(σ　λ　ν　)/(σ　λ　ν　)の事後分布"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(645, 592)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 8)
        Me.Label1.TabIndex = 345
        Me.Label1.Text = "02"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(701, 592)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 8)
        Me.Label2.TabIndex = 346
        Me.Label2.Text = "02"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(605, 592)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(16, 8)
        Me.Label126.TabIndex = 347
        Me.Label126.Text = "02"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(681, 592)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(16, 8)
        Me.Label127.TabIndex = 348
        Me.Label127.Text = "01"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(724, 592)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(13, 8)
        Me.Label128.TabIndex = 349
        Me.Label128.Text = "01"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(625, 592)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(16, 8)
        Me.Label129.TabIndex = 350
        Me.Label129.Text = "01"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(705, 622)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(8, 12)
        Me.Label130.TabIndex = 351
        Me.Label130.Text = "2"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(649, 622)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(8, 12)
        Me.Label131.TabIndex = 352
        Me.Label131.Text = "2"
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(609, 622)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(8, 12)
        Me.Label132.TabIndex = 353
        Me.Label132.Text = "2"
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(725, 622)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(8, 12)
        Me.Label133.TabIndex = 354
        Me.Label133.Text = "1"
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(685, 622)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(8, 12)
        Me.Label134.TabIndex = 355
        Me.Label134.Text = "1"
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(629, 622)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(8, 12)
        Me.Label135.TabIndex = 356
        Me.Label135.Text = "1"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 357
        Me.Button5.Text = "初期表示"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(1, 589)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(180, 32)
        Me.Label116.TabIndex = 359
        Me.Label116.Text = " 正規母集団②の観測値の "
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(1, 520)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(180, 32)
        Me.Label117.TabIndex = 358
        Me.Label117.Text = " 正規母集団①の観測値の"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(296, 501)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(8, 8)
        Me.Label45.TabIndex = 360
        Me.Label45.Text = "2"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(609, 577)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(8, 12)
        Me.Label64.TabIndex = 361
        Me.Label64.Text = "2"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(685, 577)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(8, 12)
        Me.Label118.TabIndex = 362
        Me.Label118.Text = "2"
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(609, 609)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(8, 12)
        Me.Label119.TabIndex = 363
        Me.Label119.Text = "2"
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(685, 609)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(8, 12)
        Me.Label120.TabIndex = 364
        Me.Label120.Text = "2"
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 365
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 366
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(64, 304)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(96, 16)
        Me.Label121.TabIndex = 367
        Me.Label121.Text = "②の標本不偏分散"
        Me.Label121.Visible = False
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(64, 376)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(96, 16)
        Me.Label122.TabIndex = 368
        Me.Label122.Text = "②の標本不偏分散"
        Me.Label122.Visible = False
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(56, 560)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(96, 16)
        Me.Label123.TabIndex = 369
        Me.Label123.Text = "②の標本不偏分散"
        Me.Label123.Visible = False
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(56, 624)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(96, 16)
        Me.Label136.TabIndex = 370
        Me.Label136.Text = "②の標本不偏分散"
        Me.Label136.Visible = False
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 141)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 371
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Label117L
        '
        Me.Label117L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117L.Location = New System.Drawing.Point(0, 536)
        Me.Label117L.Name = "Label117L"
        Me.Label117L.Size = New System.Drawing.Size(117, 25)
        Me.Label117L.TabIndex = 372
        Me.Label117L.Text = "　偏差平方和S"
        '
        'Label116L
        '
        Me.Label116L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116L.Location = New System.Drawing.Point(0, 606)
        Me.Label116L.Name = "Label116L"
        Me.Label116L.Size = New System.Drawing.Size(117, 25)
        Me.Label116L.TabIndex = 373
        Me.Label116L.Text = "　偏差平方和S"
        '
        'LabelXin
        '
        Me.LabelXin.Location = New System.Drawing.Point(147, 169)
        Me.LabelXin.Name = "LabelXin"
        Me.LabelXin.Size = New System.Drawing.Size(276, 16)
        Me.LabelXin.TabIndex = 374
        Me.LabelXin.Text = "X^(-2)(ν, λ) : inverse chi square distribution. "
        Me.LabelXin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelXin.Visible = False
        '
        'LabelLumdaNyu
        '
        Me.LabelLumdaNyu.Location = New System.Drawing.Point(145, 185)
        Me.LabelLumdaNyu.Name = "LabelLumdaNyu"
        Me.LabelLumdaNyu.Size = New System.Drawing.Size(243, 16)
        Me.LabelLumdaNyu.TabIndex = 375
        Me.LabelLumdaNyu.Text = "ν : degree of freedom = DOF    λ : scale "
        Me.LabelLumdaNyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelLumdaNyu.Visible = False
        '
        'Form8
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(979, 671)
        Me.Controls.Add(Me.LabelLumdaNyu)
        Me.Controls.Add(Me.LabelXin)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label116L)
        Me.Controls.Add(Me.LabelFchi)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.LabelmaeFchi)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Labeljigo8)
        Me.Controls.Add(Me.Labeljigo6)
        Me.Controls.Add(Me.Labeljigo5)
        Me.Controls.Add(Me.Labeljigo7)
        Me.Controls.Add(Me.Labeljigo1)
        Me.Controls.Add(Me.Labeljigo2)
        Me.Controls.Add(Me.Labeljigo3)
        Me.Controls.Add(Me.Labeljigo4)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.maeshakuBar2)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.heihouwaBar2)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.LabelPost)
        Me.Controls.Add(Me.probValue)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.LabelHanbun)
        Me.Controls.Add(Me.LabelSaidai)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.ChuiLabel)
        Me.Controls.Add(Me.Label44)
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
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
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
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.yokoScaleBar)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.maeshakuBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ButtonVer)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label117L)
        Me.Controls.Add(Me.Label117)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(995, 710)
        Me.Name = "Form8"
        Me.ShowInTaskbar = False
        Me.Text = "２つの正規母集団の分散の比を推測する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
