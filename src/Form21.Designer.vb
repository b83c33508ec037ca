Partial Class Form21
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PanelKagen = New System.Windows.Forms.Panel
        Me.heihouwaBar = New System.Windows.Forms.TrackBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelatoJiyu1 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.Labelkansokuheikin = New System.Windows.Forms.Label
        Me.Labelheihouwa = New System.Windows.Forms.Label
        Me.Labelleft = New System.Windows.Forms.Label
        Me.Labelmid = New System.Windows.Forms.Label
        Me.Labelright = New System.Windows.Forms.Label
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar
        Me.PanelJogen = New System.Windows.Forms.Panel
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.LabelKakushin2 = New System.Windows.Forms.Label
        Me.LabelKakushin = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelKagen = New System.Windows.Forms.Label
        Me.LabelJogen = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Labelkansokuheikin2 = New System.Windows.Forms.Label
        Me.kansokuheikinBar2 = New System.Windows.Forms.TrackBar
        Me.Labelheihouwa2 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.LabelHanniU1 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.LabelHanniL1 = New System.Windows.Forms.Label
        Me.postValue = New System.Windows.Forms.Label
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonReSet = New System.Windows.Forms.Button
        Me.KyoBunsanBar = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelkyoBunsan = New System.Windows.Forms.Label
        Me.LabelX = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.XBar = New System.Windows.Forms.TrackBar
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.keisanBar1 = New System.Windows.Forms.TrackBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.keisanLabel = New System.Windows.Forms.Label
        Me.LabelAt = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ButtonPO = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.LabelABX1 = New System.Windows.Forms.Label
        Me.LabelABX2 = New System.Windows.Forms.Label
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyoBunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keisanBar1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel3.Size = New System.Drawing.Size(1, 250)
        Me.Panel3.TabIndex = 13
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(950, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 250)
        Me.Panel4.TabIndex = 14
        '
        'PanelKagen
        '
        Me.PanelKagen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelKagen.Location = New System.Drawing.Point(450, 50)
        Me.PanelKagen.Name = "PanelKagen"
        Me.PanelKagen.Size = New System.Drawing.Size(1, 250)
        Me.PanelKagen.TabIndex = 24
        '
        'heihouwaBar
        '
        Me.heihouwaBar.AutoSize = False
        Me.heihouwaBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar.LargeChange = 1
        Me.heihouwaBar.Location = New System.Drawing.Point(208, 352)
        Me.heihouwaBar.Maximum = 3000
        Me.heihouwaBar.Minimum = 2
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar.TabIndex = 87
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 1000
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(136, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(296, 56)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "確率変数X, Yが二変量正規分布に従う場合、単回帰Y = a + bX において、観測値X = ｘ が所与の" & _
            "モデル分布をN(a + bx, σe   )として、"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 352)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 16)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "Xの観測値の偏差平方和"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 80)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton1.TabIndex = 75
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 24)
        Me.Button5.TabIndex = 72
        Me.Button5.Text = "説明書を見る"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(0, 23)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 24)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "Menuにもどる"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(0, 46)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 24)
        Me.Button7.TabIndex = 70
        Me.Button7.Text = "バージョン情報"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(0, 69)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 23)
        Me.Button8.TabIndex = 69
        Me.Button8.Text = "note"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(184, 176)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown1.TabIndex = 88
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(840, 440)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "(赤線）"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(470, 440)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "" & Global.Microsoft.VisualBasic.ChrW(12288) & "の事後分布は"
        '
        'LabelatoJiyu1
        '
        Me.LabelatoJiyu1.Location = New System.Drawing.Point(528, 456)
        Me.LabelatoJiyu1.Name = "LabelatoJiyu1"
        Me.LabelatoJiyu1.Size = New System.Drawing.Size(32, 15)
        Me.LabelatoJiyu1.TabIndex = 113
        Me.LabelatoJiyu1.Text = "****"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(560, 456)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 16)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "の標準ｔ分布に従う。"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(480, 456)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "自由度"
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(208, 208)
        Me.kansokuheikinBar.Maximum = 300
        Me.kansokuheikinBar.Minimum = -100
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar.TabIndex = 126
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(152, 368)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 8)
        Me.Label29.TabIndex = 146
        Me.Label29.Text = "2"
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(168, 208)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(32, 16)
        Me.Labelkansokuheikin.TabIndex = 155
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Location = New System.Drawing.Point(168, 360)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa.TabIndex = 156
        Me.Labelheihouwa.Text = "100"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(440, 304)
        Me.Labelleft.Name = "Labelleft"
        Me.Labelleft.Size = New System.Drawing.Size(40, 16)
        Me.Labelleft.TabIndex = 158
        Me.Labelleft.Text = "-100"
        Me.Labelleft.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelmid
        '
        Me.Labelmid.Location = New System.Drawing.Point(682, 304)
        Me.Labelmid.Name = "Labelmid"
        Me.Labelmid.Size = New System.Drawing.Size(40, 16)
        Me.Labelmid.TabIndex = 159
        Me.Labelmid.Text = "0"
        Me.Labelmid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelright
        '
        Me.Labelright.Location = New System.Drawing.Point(936, 304)
        Me.Labelright.Name = "Labelright"
        Me.Labelright.Size = New System.Drawing.Size(32, 16)
        Me.Labelright.TabIndex = 160
        Me.Labelright.Text = "100"
        Me.Labelright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.Location = New System.Drawing.Point(568, 320)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 162
        Me.TrackBarJogen.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarJogen.Value = 250
        '
        'TrackBarKagen
        '
        Me.TrackBarKagen.Location = New System.Drawing.Point(568, 344)
        Me.TrackBarKagen.Maximum = 250
        Me.TrackBarKagen.Name = "TrackBarKagen"
        Me.TrackBarKagen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarKagen.TabIndex = 161
        Me.TrackBarKagen.TickFrequency = 5
        Me.TrackBarKagen.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'PanelJogen
        '
        Me.PanelJogen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelJogen.Location = New System.Drawing.Point(950, 50)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 163
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(936, 456)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 182
        Me.Label49.Text = ")"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(880, 456)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 181
        Me.Label47.Text = "±"
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(896, 456)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(48, 13)
        Me.LabelKakushin2.TabIndex = 180
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(832, 456)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(48, 13)
        Me.LabelKakushin.TabIndex = 179
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(816, 456)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 23)
        Me.Label44.TabIndex = 178
        Me.Label44.Text = "("
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(672, 456)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 15)
        Me.Label18.TabIndex = 177
        Me.Label18.Text = "事後分布の95％確信区間"
        '
        'LabelKagen
        '
        Me.LabelKagen.Location = New System.Drawing.Point(528, 360)
        Me.LabelKagen.Name = "LabelKagen"
        Me.LabelKagen.Size = New System.Drawing.Size(40, 15)
        Me.LabelKagen.TabIndex = 186
        Me.LabelKagen.Text = "-100"
        Me.LabelKagen.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(528, 328)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(40, 15)
        Me.LabelJogen.TabIndex = 185
        Me.LabelJogen.Text = "100"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(474, 328)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 184
        Me.Label26.Text = "範囲上限"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(474, 360)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 183
        Me.Label27.Text = "範囲下限"
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(168, 256)
        Me.Labelkansokuheikin2.Name = "Labelkansokuheikin2"
        Me.Labelkansokuheikin2.Size = New System.Drawing.Size(32, 16)
        Me.Labelkansokuheikin2.TabIndex = 216
        Me.Labelkansokuheikin2.Text = "0"
        Me.Labelkansokuheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar2
        '
        Me.kansokuheikinBar2.AutoSize = False
        Me.kansokuheikinBar2.LargeChange = 1
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(208, 256)
        Me.kansokuheikinBar2.Maximum = 300
        Me.kansokuheikinBar2.Minimum = -100
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar2.TabIndex = 215
        Me.kansokuheikinBar2.TickFrequency = 40
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Labelheihouwa2
        '
        Me.Labelheihouwa2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Labelheihouwa2.Location = New System.Drawing.Point(176, 400)
        Me.Labelheihouwa2.Name = "Labelheihouwa2"
        Me.Labelheihouwa2.Size = New System.Drawing.Size(72, 16)
        Me.Labelheihouwa2.TabIndex = 219
        Me.Labelheihouwa2.Text = "100"
        Me.Labelheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(8, 392)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(168, 16)
        Me.Label57.TabIndex = 217
        Me.Label57.Text = "Yの観測値の偏差平方和"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(152, 408)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(8, 8)
        Me.Label60.TabIndex = 220
        Me.Label60.Text = "2"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(136, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(304, 24)
        Me.Label62.TabIndex = 226
        Me.Label62.Text = "ｘがXの事後平均の値を取る時の a を推測する。"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 16)
        Me.Label10.TabIndex = 236
        Me.Label10.Text = "観測値の標本数　ｎ"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(128, 216)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 8)
        Me.Label17.TabIndex = 239
        Me.Label17.Text = "・"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 208)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(144, 16)
        Me.Label67.TabIndex = 238
        Me.Label67.Text = "Xの観測値の平均ｘ"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(128, 264)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 8)
        Me.Label54.TabIndex = 241
        Me.Label54.Text = "・"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(8, 256)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(144, 16)
        Me.Label68.TabIndex = 240
        Me.Label68.Text = "Yの観測値の平均y"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(467, 408)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(165, 24)
        Me.Label121.TabIndex = 322
        Me.Label121.Text = "" & Global.Microsoft.VisualBasic.ChrW(12288) & "の周辺事後分布の"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(736, 408)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(160, 18)
        Me.Label127.TabIndex = 316
        Me.Label127.Text = "の信用区間の確率≒"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniU1
        '
        Me.LabelHanniU1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniU1.Location = New System.Drawing.Point(688, 408)
        Me.LabelHanniU1.Name = "LabelHanniU1"
        Me.LabelHanniU1.Size = New System.Drawing.Size(48, 18)
        Me.LabelHanniU1.TabIndex = 315
        Me.LabelHanniU1.Text = "1"
        Me.LabelHanniU1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(664, 408)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(22, 18)
        Me.Label129.TabIndex = 314
        Me.Label129.Text = "と"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniL1
        '
        Me.LabelHanniL1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniL1.Location = New System.Drawing.Point(616, 408)
        Me.LabelHanniL1.Name = "LabelHanniL1"
        Me.LabelHanniL1.Size = New System.Drawing.Size(48, 18)
        Me.LabelHanniL1.TabIndex = 313
        Me.LabelHanniL1.Text = "0"
        Me.LabelHanniL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postValue
        '
        Me.postValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.postValue.Location = New System.Drawing.Point(896, 408)
        Me.postValue.Name = "postValue"
        Me.postValue.Size = New System.Drawing.Size(80, 18)
        Me.postValue.TabIndex = 312
        Me.postValue.Text = "***"
        Me.postValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(640, 16)
        Me.HScrollBar1.Maximum = 309
        Me.HScrollBar1.Minimum = -100
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar1.TabIndex = 327
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(536, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 328
        Me.Label5.Text = "グラフ横軸をずらす"
        '
        'ButtonReSet
        '
        Me.ButtonReSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReSet.Location = New System.Drawing.Point(0, 113)
        Me.ButtonReSet.Name = "ButtonReSet"
        Me.ButtonReSet.Size = New System.Drawing.Size(104, 23)
        Me.ButtonReSet.TabIndex = 329
        Me.ButtonReSet.Text = "初期値にもどす"
        '
        'KyoBunsanBar
        '
        Me.KyoBunsanBar.AutoSize = False
        Me.KyoBunsanBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KyoBunsanBar.LargeChange = 1
        Me.KyoBunsanBar.Location = New System.Drawing.Point(208, 424)
        Me.KyoBunsanBar.Maximum = 3000
        Me.KyoBunsanBar.Minimum = -3000
        Me.KyoBunsanBar.Name = "KyoBunsanBar"
        Me.KyoBunsanBar.Size = New System.Drawing.Size(230, 45)
        Me.KyoBunsanBar.TabIndex = 340
        Me.KyoBunsanBar.TickFrequency = 100
        Me.KyoBunsanBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.KyoBunsanBar.Value = 10
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 432)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 341
        Me.Label1.Text = "観測値の偏差積和Sｘｙ"
        '
        'LabelkyoBunsan
        '
        Me.LabelkyoBunsan.Location = New System.Drawing.Point(160, 432)
        Me.LabelkyoBunsan.Name = "LabelkyoBunsan"
        Me.LabelkyoBunsan.Size = New System.Drawing.Size(40, 16)
        Me.LabelkyoBunsan.TabIndex = 342
        Me.LabelkyoBunsan.Text = "100"
        Me.LabelkyoBunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelX
        '
        Me.LabelX.Location = New System.Drawing.Point(168, 480)
        Me.LabelX.Name = "LabelX"
        Me.LabelX.Size = New System.Drawing.Size(32, 16)
        Me.LabelX.TabIndex = 345
        Me.LabelX.Text = "100"
        Me.LabelX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 480)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 32)
        Me.Label8.TabIndex = 344
        Me.Label8.Text = "Yの予測分布を得るためのXの値"
        '
        'XBar
        '
        Me.XBar.AutoSize = False
        Me.XBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.XBar.LargeChange = 1
        Me.XBar.Location = New System.Drawing.Point(208, 472)
        Me.XBar.Maximum = 300
        Me.XBar.Minimum = -100
        Me.XBar.Name = "XBar"
        Me.XBar.Size = New System.Drawing.Size(230, 45)
        Me.XBar.TabIndex = 343
        Me.XBar.TickFrequency = 100
        Me.XBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 112)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton2.TabIndex = 346
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton3
        '
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Location = New System.Drawing.Point(120, 144)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton3.TabIndex = 347
        Me.RadioButton3.Text = "RadioButton3"
        '
        'keisanBar1
        '
        Me.keisanBar1.AutoSize = False
        Me.keisanBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.keisanBar1.LargeChange = 1
        Me.keisanBar1.Location = New System.Drawing.Point(208, 304)
        Me.keisanBar1.Maximum = 2000
        Me.keisanBar1.Minimum = 2
        Me.keisanBar1.Name = "keisanBar1"
        Me.keisanBar1.Size = New System.Drawing.Size(230, 45)
        Me.keisanBar1.TabIndex = 348
        Me.keisanBar1.TickFrequency = 100
        Me.keisanBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.keisanBar1.Value = 1000
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 304)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 349
        Me.Label3.Text = "Sｙ －Sxｙ /Sx"
        '
        'keisanLabel
        '
        Me.keisanLabel.Location = New System.Drawing.Point(168, 306)
        Me.keisanLabel.Name = "keisanLabel"
        Me.keisanLabel.Size = New System.Drawing.Size(32, 16)
        Me.keisanLabel.TabIndex = 350
        Me.keisanLabel.Text = "100"
        Me.keisanLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelAt
        '
        Me.LabelAt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAt.ForeColor = System.Drawing.Color.Red
        Me.LabelAt.Location = New System.Drawing.Point(480, 488)
        Me.LabelAt.Name = "LabelAt"
        Me.LabelAt.Size = New System.Drawing.Size(288, 24)
        Me.LabelAt.TabIndex = 351
        Me.LabelAt.Text = "グラフ横軸をずらして曲線を表示してください"
        Me.LabelAt.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(136, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(304, 24)
        Me.Label7.TabIndex = 352
        Me.Label7.Text = "b を推測する。"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(304, 24)
        Me.Label9.TabIndex = 353
        Me.Label9.Text = "Xの値が与えられた時のYを予測する。"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(152, 432)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 8)
        Me.Label12.TabIndex = 354
        Me.Label12.Text = "2"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(136, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 8)
        Me.Label13.TabIndex = 355
        Me.Label13.Text = "2"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(104, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 8)
        Me.Label14.TabIndex = 356
        Me.Label14.Text = "2"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(56, 304)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 8)
        Me.Label19.TabIndex = 357
        Me.Label19.Text = "2"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(136, 368)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 16)
        Me.Label20.TabIndex = 358
        Me.Label20.Text = "Sｘ"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(136, 408)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 16)
        Me.Label21.TabIndex = 359
        Me.Label21.Text = "Sｙ"
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 91)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 366
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(345, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 8)
        Me.Label22.TabIndex = 367
        Me.Label22.Text = "2"
        '
        'LabelABX1
        '
        Me.LabelABX1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelABX1.Location = New System.Drawing.Point(450, 406)
        Me.LabelABX1.Name = "LabelABX1"
        Me.LabelABX1.Size = New System.Drawing.Size(30, 18)
        Me.LabelABX1.TabIndex = 368
        Me.LabelABX1.Text = "a"
        Me.LabelABX1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelABX2
        '
        Me.LabelABX2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelABX2.Location = New System.Drawing.Point(450, 438)
        Me.LabelABX2.Name = "LabelABX2"
        Me.LabelABX2.Size = New System.Drawing.Size(26, 18)
        Me.LabelABX2.TabIndex = 369
        Me.LabelABX2.Text = "a"
        Me.LabelABX2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form21
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(984, 517)
        Me.Controls.Add(Me.LabelABX2)
        Me.Controls.Add(Me.LabelABX1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.LabelkyoBunsan)
        Me.Controls.Add(Me.Labelheihouwa)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LabelAt)
        Me.Controls.Add(Me.keisanLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.keisanBar1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.LabelX)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.XBar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.KyoBunsanBar)
        Me.Controls.Add(Me.ButtonReSet)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.LabelHanniU1)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.LabelHanniL1)
        Me.Controls.Add(Me.postValue)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Labelheihouwa2)
        Me.Controls.Add(Me.Labelkansokuheikin2)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.LabelKagen)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TrackBarKagen)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.LabelKakushin2)
        Me.Controls.Add(Me.LabelKakushin)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.Labelright)
        Me.Controls.Add(Me.Labelmid)
        Me.Controls.Add(Me.Labelleft)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.LabelatoJiyu1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelKagen)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 556)
        Me.Name = "Form21"
        Me.ShowInTaskbar = False
        Me.Text = "二変量正規母集団の単回帰モデルで周辺事後確率分布を推測する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyoBunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keisanBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
