Partial Class Form6
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelKagen = New System.Windows.Forms.Panel()
        Me.heihouwaBar = New System.Windows.Forms.TrackBar()
        Me.maeHeikinBar2 = New System.Windows.Forms.TrackBar()
        Me.maeshakuBar = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButtonVer = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Labela = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Labelb = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Labelc = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Labeld = New System.Windows.Forms.Label()
        Me.Labele = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Labelｆ = New System.Windows.Forms.Label()
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar()
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin2 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin = New System.Windows.Forms.Label()
        Me.Labelheihouwa = New System.Windows.Forms.Label()
        Me.Labelmaeshaku = New System.Windows.Forms.Label()
        Me.Labelleft = New System.Windows.Forms.Label()
        Me.Labelmid = New System.Windows.Forms.Label()
        Me.Labelright = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar()
        Me.PanelJogen = New System.Windows.Forms.Panel()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelKakushin2 = New System.Windows.Forms.Label()
        Me.LabelKakushin = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LabelKagen = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Labelpost = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.probValue = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Labelkansokuheikin2 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar2 = New System.Windows.Forms.TrackBar()
        Me.Labelheihouwa2 = New System.Windows.Forms.Label()
        Me.heihouwaBar2 = New System.Windows.Forms.TrackBar()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.LabelmaeJ = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.LabelmaeKakushin2 = New System.Windows.Forms.Label()
        Me.LabelmaeKakushin = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.switch = New System.Windows.Forms.Button()
        Me.LabelDOF = New System.Windows.Forms.Label()
        Me.LabelXin = New System.Windows.Forms.Label()
        Me.LabelLumdaNyu = New System.Windows.Forms.Label()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.heihouwaBar.Location = New System.Drawing.Point(218, 536)
        Me.heihouwaBar.Maximum = 1000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar.TabIndex = 87
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 100
        '
        'maeHeikinBar2
        '
        Me.maeHeikinBar2.AutoSize = False
        Me.maeHeikinBar2.LargeChange = 1
        Me.maeHeikinBar2.Location = New System.Drawing.Point(218, 224)
        Me.maeHeikinBar2.Maximum = 1000
        Me.maeHeikinBar2.Minimum = -1000
        Me.maeHeikinBar2.Name = "maeHeikinBar2"
        Me.maeHeikinBar2.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar2.TabIndex = 86
        Me.maeHeikinBar2.TickFrequency = 40
        Me.maeHeikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeshakuBar
        '
        Me.maeshakuBar.AutoSize = False
        Me.maeshakuBar.LargeChange = 1
        Me.maeshakuBar.Location = New System.Drawing.Point(218, 352)
        Me.maeshakuBar.Maximum = 1000
        Me.maeshakuBar.Minimum = 1
        Me.maeshakuBar.Name = "maeshakuBar"
        Me.maeshakuBar.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar.TabIndex = 85
        Me.maeshakuBar.TickFrequency = 40
        Me.maeshakuBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar.Value = 100
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 324)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 16)
        Me.Label13.TabIndex = 82
        Me.Label13.Text = "σ　の自由度ν   ="
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 272)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 16)
        Me.Label14.TabIndex = 81
        Me.Label14.Text = "事前分布①´の標本数ｎ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 528)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(182, 32)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "　①の観測値の偏差平方和S"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 80)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 76
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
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
        Me.Button6.Location = New System.Drawing.Point(0, 24)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 24)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "Menuにもどる"
        '
        'ButtonVer
        '
        Me.ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonVer.Location = New System.Drawing.Point(0, 48)
        Me.ButtonVer.Name = "ButtonVer"
        Me.ButtonVer.Size = New System.Drawing.Size(104, 24)
        Me.ButtonVer.TabIndex = 70
        Me.ButtonVer.Text = "バージョン情報"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(0, 72)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 23)
        Me.Button8.TabIndex = 69
        Me.Button8.Text = "note"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(184, 400)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown1.TabIndex = 88
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown3.Location = New System.Drawing.Point(184, 272)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown3.TabIndex = 99
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(696, 576)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(286, 16)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "(赤線は一般化ｔ分布で表示）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(704, 496)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(278, 16)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "（青線は一般化ｔ分布で表示））"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(448, 576)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "2つの正規母集団の平均の差δの事後分布："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(448, 496)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "2つの正規母集団の平均の差δ　の事前分布："
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(494, 624)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(30, 15)
        Me.Label104.TabIndex = 113
        Me.Label104.Text = "****"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(737, 520)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 16)
        Me.Label24.TabIndex = 112
        Me.Label24.Text = "）"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(448, 520)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 16)
        Me.Label20.TabIndex = 108
        Me.Label20.Text = "（δ　-"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(526, 624)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(156, 16)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "の標準ｔ分布に従う。"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(448, 624)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "は自由度"
        '
        'Labela
        '
        Me.Labela.Location = New System.Drawing.Point(448, 600)
        Me.Labela.Name = "Labela"
        Me.Labela.Size = New System.Drawing.Size(40, 23)
        Me.Labela.TabIndex = 115
        Me.Labela.Text = "(δ－"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(483, 600)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(56, 15)
        Me.Label100.TabIndex = 116
        Me.Label100.Text = "*****"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelb
        '
        Me.Labelb.Location = New System.Drawing.Point(544, 600)
        Me.Labelb.Name = "Labelb"
        Me.Labelb.Size = New System.Drawing.Size(32, 23)
        Me.Labelb.TabIndex = 117
        Me.Labelb.Text = ")/（（"
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(576, 600)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(72, 15)
        Me.Label101.TabIndex = 118
        Me.Label101.Text = "*****"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc
        '
        Me.Labelc.Location = New System.Drawing.Point(649, 600)
        Me.Labelc.Name = "Labelc"
        Me.Labelc.Size = New System.Drawing.Size(16, 16)
        Me.Labelc.TabIndex = 119
        Me.Labelc.Text = "/"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(664, 600)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(20, 15)
        Me.Label102.TabIndex = 120
        Me.Label102.Text = "**"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeld
        '
        Me.Labeld.Location = New System.Drawing.Point(683, 600)
        Me.Labeld.Name = "Labeld"
        Me.Labeld.Size = New System.Drawing.Size(16, 16)
        Me.Labeld.TabIndex = 121
        Me.Labeld.Text = ")/"
        '
        'Labele
        '
        Me.Labele.Location = New System.Drawing.Point(747, 600)
        Me.Labele.Name = "Labele"
        Me.Labele.Size = New System.Drawing.Size(16, 23)
        Me.Labele.TabIndex = 122
        Me.Labele.Text = ")"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(698, 600)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(50, 15)
        Me.Label103.TabIndex = 123
        Me.Label103.Text = "**"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelｆ
        '
        Me.Labelｆ.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelｆ.Location = New System.Drawing.Point(753, 592)
        Me.Labelｆ.Name = "Labelｆ"
        Me.Labelｆ.Size = New System.Drawing.Size(32, 8)
        Me.Labelｆ.TabIndex = 124
        Me.Labelｆ.Text = "１/２"
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(218, 456)
        Me.kansokuheikinBar.Maximum = 1000
        Me.kansokuheikinBar.Minimum = -1000
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar.TabIndex = 126
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(218, 184)
        Me.maeHeikinBar.Maximum = 1000
        Me.maeHeikinBar.Minimum = -1000
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar.TabIndex = 143
        Me.maeHeikinBar.TickFrequency = 40
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(168, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 8)
        Me.Label12.TabIndex = 144
        Me.Label12.Text = "01"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(144, 332)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 8)
        Me.Label28.TabIndex = 145
        Me.Label28.Text = "0"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(165, 534)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 8)
        Me.Label29.TabIndex = 146
        Me.Label29.Text = "2"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(166, 109)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 8)
        Me.Label31.TabIndex = 147
        Me.Label31.Text = "02"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(392, 94)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 8)
        Me.Label34.TabIndex = 148
        Me.Label34.Text = "01"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(266, 109)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 8)
        Me.Label35.TabIndex = 149
        Me.Label35.Text = "02"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(295, 93)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 8)
        Me.Label36.TabIndex = 150
        Me.Label36.Text = "01"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(364, 88)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(8, 8)
        Me.Label37.TabIndex = 151
        Me.Label37.Text = "2"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(236, 103)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(8, 8)
        Me.Label38.TabIndex = 152
        Me.Label38.Text = "2"
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(144, 184)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(56, 23)
        Me.LabelmaeHeikin.TabIndex = 153
        Me.LabelmaeHeikin.Text = "0"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin2
        '
        Me.LabelmaeHeikin2.Location = New System.Drawing.Point(147, 222)
        Me.LabelmaeHeikin2.Name = "LabelmaeHeikin2"
        Me.LabelmaeHeikin2.Size = New System.Drawing.Size(56, 23)
        Me.LabelmaeHeikin2.TabIndex = 154
        Me.LabelmaeHeikin2.Text = "0 "
        Me.LabelmaeHeikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(178, 456)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin.TabIndex = 155
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Location = New System.Drawing.Point(178, 536)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa.TabIndex = 156
        Me.Labelheihouwa.Text = "100"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelmaeshaku
        '
        Me.Labelmaeshaku.Location = New System.Drawing.Point(160, 352)
        Me.Labelmaeshaku.Name = "Labelmaeshaku"
        Me.Labelmaeshaku.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeshaku.TabIndex = 157
        Me.Labelmaeshaku.Text = "100"
        Me.Labelmaeshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(437, 304)
        Me.Labelleft.Name = "Labelleft"
        Me.Labelleft.Size = New System.Drawing.Size(36, 16)
        Me.Labelleft.TabIndex = 158
        Me.Labelleft.Text = "-100"
        '
        'Labelmid
        '
        Me.Labelmid.Location = New System.Drawing.Point(683, 304)
        Me.Labelmid.Name = "Labelmid"
        Me.Labelmid.Size = New System.Drawing.Size(34, 16)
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
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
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
        Me.TrackBarKagen.LargeChange = 1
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
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(490, 520)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(50, 15)
        Me.Label105.TabIndex = 166
        Me.Label105.Text = "****"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(571, 520)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 15)
        Me.Label106.TabIndex = 167
        Me.Label106.Text = "　　***"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(985, 624)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 182
        Me.Label49.Text = ")"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(920, 624)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 181
        Me.Label47.Text = "±"
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(937, 624)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(45, 15)
        Me.LabelKakushin2.TabIndex = 180
        Me.LabelKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(876, 624)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(45, 15)
        Me.LabelKakushin.TabIndex = 179
        Me.LabelKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(864, 624)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 23)
        Me.Label44.TabIndex = 178
        Me.Label44.Text = "("
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(688, 624)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(179, 15)
        Me.Label18.TabIndex = 177
        Me.Label18.Text = "事後分布の95％確信区間"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Label26.Location = New System.Drawing.Point(439, 328)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 16)
        Me.Label26.TabIndex = 184
        Me.Label26.Text = "範囲上限"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(439, 360)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(89, 16)
        Me.Label27.TabIndex = 183
        Me.Label27.Text = "範囲下限"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(728, 440)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(180, 18)
        Me.Label53.TabIndex = 202
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(600, 440)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(52, 18)
        Me.Label203.TabIndex = 201
        Me.Label203.Text = "1"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(652, 440)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 18)
        Me.Label55.TabIndex = 200
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(674, 440)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(52, 18)
        Me.Label202.TabIndex = 199
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelpost
        '
        Me.Labelpost.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelpost.Location = New System.Drawing.Point(896, 440)
        Me.Labelpost.Name = "Labelpost"
        Me.Labelpost.Size = New System.Drawing.Size(80, 18)
        Me.Labelpost.TabIndex = 198
        Me.Labelpost.Text = "1"
        Me.Labelpost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(728, 408)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(180, 18)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "の範囲で存在する確率≒"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(600, 408)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(52, 18)
        Me.Label201.TabIndex = 195
        Me.Label201.Text = "1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(652, 408)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 18)
        Me.Label25.TabIndex = 194
        Me.Label25.Text = "と"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(674, 408)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(52, 18)
        Me.Label200.TabIndex = 193
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(896, 408)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(80, 18)
        Me.probValue.TabIndex = 192
        Me.probValue.Text = "***"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(128, 232)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 8)
        Me.Label46.TabIndex = 204
        Me.Label46.Text = "02"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(168, 304)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 8)
        Me.Label19.TabIndex = 207
        Me.Label19.Text = "02"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(184, 296)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 206
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 296)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(160, 16)
        Me.Label21.TabIndex = 205
        Me.Label21.Text = "事前分布②´の標本数ｎ"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(160, 360)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 8)
        Me.Label33.TabIndex = 210
        Me.Label33.Text = "0"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(48, 352)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(128, 16)
        Me.Label50.TabIndex = 208
        Me.Label50.Text = "σ　の尺度母数λ"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.White
        Me.NumericUpDown4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown4.Location = New System.Drawing.Point(184, 424)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.ReadOnly = True
        Me.NumericUpDown4.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown4.TabIndex = 213
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(178, 488)
        Me.Labelkansokuheikin2.Name = "Labelkansokuheikin2"
        Me.Labelkansokuheikin2.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin2.TabIndex = 216
        Me.Labelkansokuheikin2.Text = "0"
        Me.Labelkansokuheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar2
        '
        Me.kansokuheikinBar2.AutoSize = False
        Me.kansokuheikinBar2.LargeChange = 1
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(218, 488)
        Me.kansokuheikinBar2.Maximum = 1000
        Me.kansokuheikinBar2.Minimum = -1000
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar2.TabIndex = 215
        Me.kansokuheikinBar2.TickFrequency = 40
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Labelheihouwa2
        '
        Me.Labelheihouwa2.Location = New System.Drawing.Point(178, 608)
        Me.Labelheihouwa2.Name = "Labelheihouwa2"
        Me.Labelheihouwa2.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa2.TabIndex = 219
        Me.Labelheihouwa2.Text = "100"
        Me.Labelheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar2
        '
        Me.heihouwaBar2.AutoSize = False
        Me.heihouwaBar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar2.LargeChange = 1
        Me.heihouwaBar2.Location = New System.Drawing.Point(218, 600)
        Me.heihouwaBar2.Maximum = 1000
        Me.heihouwaBar2.Minimum = 1
        Me.heihouwaBar2.Name = "heihouwaBar2"
        Me.heihouwaBar2.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar2.TabIndex = 218
        Me.heihouwaBar2.TickFrequency = 100
        Me.heihouwaBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2.Value = 100
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(2, 600)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(182, 32)
        Me.Label57.TabIndex = 217
        Me.Label57.Text = "　②の観測値の偏差平方和S"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(165, 606)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 8)
        Me.Label60.TabIndex = 220
        Me.Label60.Text = "2"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(152, 408)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 8)
        Me.Label32.TabIndex = 221
        Me.Label32.Text = "1"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(152, 432)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 8)
        Me.Label52.TabIndex = 222
        Me.Label52.Text = "2"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(163, 546)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 8)
        Me.Label56.TabIndex = 223
        Me.Label56.Text = "1"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(163, 618)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 8)
        Me.Label61.TabIndex = 224
        Me.Label61.Text = "2"
        '
        'LabelmaeJ
        '
        Me.LabelmaeJ.Location = New System.Drawing.Point(176, 325)
        Me.LabelmaeJ.Name = "LabelmaeJ"
        Me.LabelmaeJ.Size = New System.Drawing.Size(56, 16)
        Me.LabelmaeJ.TabIndex = 225
        Me.LabelmaeJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(136, 32)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(296, 32)
        Me.Label62.TabIndex = 226
        Me.Label62.Text = "2つの正規母集団①②についての事前情報が得られていない場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(312, 88)
        Me.Label9.TabIndex = 227
        Me.Label9.Text = "2つの正規母集団①②についての事前情報が自然共役事前分布(平均μ 　 ,分散σ　/ｎ 　、平均μ 　 ,分散σ　/ｎ　 の２つの正規" &
    "分布(σ　は未知で、自由度ν　,尺度母数λ　の逆χ二乗分布に従う)①´②´の差)として得られている場合"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(250, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 8)
        Me.Label8.TabIndex = 228
        Me.Label8.Text = "0"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(342, 124)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(8, 8)
        Me.Label63.TabIndex = 229
        Me.Label63.Text = "0"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(408, 104)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(8, 8)
        Me.Label64.TabIndex = 230
        Me.Label64.Text = "2"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 200)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 16)
        Me.Label23.TabIndex = 232
        Me.Label23.Text = "①´の平均"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 184)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 16)
        Me.Label30.TabIndex = 231
        Me.Label30.Text = "事前正規分布　μ"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(128, 192)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(16, 8)
        Me.Label48.TabIndex = 233
        Me.Label48.Text = "01"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 240)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(136, 16)
        Me.Label65.TabIndex = 235
        Me.Label65.Text = "②´の平均"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 224)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(150, 16)
        Me.Label66.TabIndex = 234
        Me.Label66.Text = "事前正規分布　μ"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 402)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(173, 16)
        Me.Label10.TabIndex = 236
        Me.Label10.Text = "①の観測値標本数　ｎ"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 426)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(173, 16)
        Me.Label51.TabIndex = 237
        Me.Label51.Text = "②の観測値標本数　ｎ"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(136, 464)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 8)
        Me.Label17.TabIndex = 239
        Me.Label17.Text = "1"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(0, 456)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(182, 16)
        Me.Label67.TabIndex = 238
        Me.Label67.Text = "　①の観測値の平均ｘ"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(136, 496)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 8)
        Me.Label54.TabIndex = 241
        Me.Label54.Text = "2"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(0, 488)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(181, 16)
        Me.Label68.TabIndex = 240
        Me.Label68.Text = "　②の観測値の平均ｘ"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(64, 324)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(8, 8)
        Me.Label69.TabIndex = 242
        Me.Label69.Text = "2"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(64, 352)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(8, 8)
        Me.Label70.TabIndex = 243
        Me.Label70.Text = "2"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(448, 400)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(152, 32)
        Me.Label71.TabIndex = 244
        Me.Label71.Text = "事前分布において2つの正規母集団の平均の差が"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(448, 440)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(152, 32)
        Me.Label72.TabIndex = 245
        Me.Label72.Text = "事後分布において2つの正規母集団の平均の差が"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(539, 520)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 23)
        Me.Label5.TabIndex = 246
        Me.Label5.Text = ")/（（"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(619, 520)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 23)
        Me.Label7.TabIndex = 247
        Me.Label7.Text = "/"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(667, 520)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 23)
        Me.Label22.TabIndex = 248
        Me.Label22.Text = ")/"
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(635, 520)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(24, 15)
        Me.Label107.TabIndex = 249
        Me.Label107.Text = "**"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(683, 520)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(54, 15)
        Me.Label108.TabIndex = 250
        Me.Label108.Text = "**"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(742, 512)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 8)
        Me.Label58.TabIndex = 251
        Me.Label58.Text = "１/２"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(983, 536)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(8, 16)
        Me.Label42.TabIndex = 260
        Me.Label42.Text = ")"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(920, 536)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 15)
        Me.Label43.TabIndex = 259
        Me.Label43.Text = "±"
        '
        'LabelmaeKakushin2
        '
        Me.LabelmaeKakushin2.Location = New System.Drawing.Point(937, 536)
        Me.LabelmaeKakushin2.Name = "LabelmaeKakushin2"
        Me.LabelmaeKakushin2.Size = New System.Drawing.Size(45, 15)
        Me.LabelmaeKakushin2.TabIndex = 258
        Me.LabelmaeKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeKakushin
        '
        Me.LabelmaeKakushin.Location = New System.Drawing.Point(876, 536)
        Me.LabelmaeKakushin.Name = "LabelmaeKakushin"
        Me.LabelmaeKakushin.Size = New System.Drawing.Size(45, 15)
        Me.LabelmaeKakushin.TabIndex = 257
        Me.LabelmaeKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(864, 536)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 23)
        Me.Label74.TabIndex = 256
        Me.Label74.Text = "("
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(686, 536)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(180, 15)
        Me.Label75.TabIndex = 255
        Me.Label75.Text = "事前分布の95％確信区間"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(492, 536)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(32, 15)
        Me.Label109.TabIndex = 254
        Me.Label109.Text = "****"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(524, 536)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(156, 16)
        Me.Label77.TabIndex = 253
        Me.Label77.Text = "の標準ｔ分布に従う。"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(448, 536)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(56, 16)
        Me.Label78.TabIndex = 252
        Me.Label78.Text = "は自由度"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(464, 528)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(8, 8)
        Me.Label59.TabIndex = 261
        Me.Label59.Text = "0"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(602, 504)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(8, 8)
        Me.Label73.TabIndex = 262
        Me.Label73.Text = "0"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 263
        Me.Button1.Text = "初期表示"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(831, 16)
        Me.HScrollBar1.Maximum = 309
        Me.HScrollBar1.Minimum = -300
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar1.TabIndex = 266
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(722, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(109, 16)
        Me.Label76.TabIndex = 265
        Me.Label76.Text = "グラフ横軸をずらす"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(600, 16)
        Me.HScrollBar2.Maximum = 909
        Me.HScrollBar2.Minimum = -900
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar2.TabIndex = 272
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(438, 16)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(162, 16)
        Me.Label40.TabIndex = 271
        Me.Label40.Text = "平均の選択範囲をずらす"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 273
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(125, 480)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 6)
        Me.Label39.TabIndex = 274
        Me.Label39.Text = "―"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(125, 448)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 6)
        Me.Label41.TabIndex = 275
        Me.Label41.Text = "―"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 276
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(52, 569)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(148, 16)
        Me.Label79.TabIndex = 327
        Me.Label79.Text = "=①の標本不偏分散×(n1-1)"
        Me.Label79.Visible = False
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(52, 638)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(150, 16)
        Me.Label80.TabIndex = 328
        Me.Label80.Text = "=②の標本不偏分散×(n2-1)"
        Me.Label80.Visible = False
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 141)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 329
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'LabelDOF
        '
        Me.LabelDOF.Location = New System.Drawing.Point(237, 325)
        Me.LabelDOF.Name = "LabelDOF"
        Me.LabelDOF.Size = New System.Drawing.Size(142, 16)
        Me.LabelDOF.TabIndex = 330
        Me.LabelDOF.Text = "(DOF : degree of freedom)"
        Me.LabelDOF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelDOF.Visible = False
        '
        'LabelXin
        '
        Me.LabelXin.Location = New System.Drawing.Point(137, 132)
        Me.LabelXin.Name = "LabelXin"
        Me.LabelXin.Size = New System.Drawing.Size(276, 16)
        Me.LabelXin.TabIndex = 331
        Me.LabelXin.Text = "X^(-2)(ν, λ) : inverse chi square distribution. "
        Me.LabelXin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelXin.Visible = False
        '
        'LabelLumdaNyu
        '
        Me.LabelLumdaNyu.Location = New System.Drawing.Point(148, 148)
        Me.LabelLumdaNyu.Name = "LabelLumdaNyu"
        Me.LabelLumdaNyu.Size = New System.Drawing.Size(186, 16)
        Me.LabelLumdaNyu.TabIndex = 332
        Me.LabelLumdaNyu.Text = "ν : degree of freedom   λ : scale "
        Me.LabelLumdaNyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelLumdaNyu.Visible = False
        '
        'Form6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 661)
        Me.Controls.Add(Me.LabelXin)
        Me.Controls.Add(Me.LabelLumdaNyu)
        Me.Controls.Add(Me.LabelDOF)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.LabelmaeKakushin2)
        Me.Controls.Add(Me.LabelmaeKakushin)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.LabelmaeJ)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Labelheihouwa2)
        Me.Controls.Add(Me.heihouwaBar2)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Labelkansokuheikin2)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Labelpost)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.probValue)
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
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.Labelright)
        Me.Controls.Add(Me.Labelmid)
        Me.Controls.Add(Me.Labelleft)
        Me.Controls.Add(Me.Labelmaeshaku)
        Me.Controls.Add(Me.Labelheihouwa)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.LabelmaeHeikin2)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.Labelｆ)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Labele)
        Me.Controls.Add(Me.Labeld)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Labelc)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Labelb)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Labela)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.maeshakuBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ButtonVer)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelKagen)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label104)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 700)
        Me.Name = "Form6"
        Me.ShowInTaskbar = False
        Me.Text = "２つの正規母集団の分散が未知で等しい時、平均の差を推測する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
