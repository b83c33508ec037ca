Partial Class Form14
    Inherits System.Windows.Forms.Form

    '注記: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PanelKagen = New System.Windows.Forms.Panel
        Me.heihouwaBar = New System.Windows.Forms.TrackBar
        Me.maeHeikinBar2 = New System.Windows.Forms.TrackBar
        Me.maeshakuBar = New System.Windows.Forms.TrackBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.ButtonVer = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelatoJiyu1 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.LabelmaeHeikin = New System.Windows.Forms.Label
        Me.LabelmaeHeikin2 = New System.Windows.Forms.Label
        Me.Labelkansokuheikin = New System.Windows.Forms.Label
        Me.Labelheihouwa = New System.Windows.Forms.Label
        Me.Labelmaeshaku = New System.Windows.Forms.Label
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
        Me.Label53 = New System.Windows.Forms.Label
        Me.LabelmaeHanniU2 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.LabelmaeHanniL2 = New System.Windows.Forms.Label
        Me.proValue2 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.LabelmaeHanniU1 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.LabelmaeHanniL1 = New System.Windows.Forms.Label
        Me.proValue = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Labelkansokuheikin2 = New System.Windows.Forms.Label
        Me.kansokuheikinBar2 = New System.Windows.Forms.TrackBar
        Me.Labelheihouwa2 = New System.Windows.Forms.Label
        Me.heihouwaBar2 = New System.Windows.Forms.TrackBar
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin2 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.LabelmJiyu1 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Labelmaeshaku2 = New System.Windows.Forms.Label
        Me.maeshakuBar2 = New System.Windows.Forms.TrackBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.LabelKakushin22 = New System.Windows.Forms.Label
        Me.LabelKakushin12 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.LabelatoJiyu2 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin22 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin12 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.LabelmJiyu2 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.LabelHanniU2 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.LabelHanniL2 = New System.Windows.Forms.Label
        Me.postValue2 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.LabelHanniU1 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.LabelHanniL1 = New System.Windows.Forms.Label
        Me.postValue = New System.Windows.Forms.Label
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonReSet = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.ButtonPO = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Panelmid = New System.Windows.Forms.Panel
        Me.switch = New System.Windows.Forms.Button
        Me.Labelmyuumyuu = New System.Windows.Forms.Label
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.heihouwaBar.Location = New System.Drawing.Point(214, 608)
        Me.heihouwaBar.Maximum = 3000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar.TabIndex = 87
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 400
        '
        'maeHeikinBar2
        '
        Me.maeHeikinBar2.AutoSize = False
        Me.maeHeikinBar2.LargeChange = 1
        Me.maeHeikinBar2.Location = New System.Drawing.Point(214, 280)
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
        Me.maeshakuBar.Location = New System.Drawing.Point(214, 336)
        Me.maeshakuBar.Maximum = 3000
        Me.maeshakuBar.Minimum = 1
        Me.maeshakuBar.Name = "maeshakuBar"
        Me.maeshakuBar.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar.TabIndex = 85
        Me.maeshakuBar.TickFrequency = 40
        Me.maeshakuBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar.Value = 400
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 616)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 32)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "ｘ  の観測値の偏差平方和"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 128)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 76
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 56)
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
        Me.NumericUpDown1.Location = New System.Drawing.Point(201, 464)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown1.TabIndex = 88
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(865, 652)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "(赤線）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.HotPink
        Me.Label3.Location = New System.Drawing.Point(857, 564)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 16)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "（薄赤線）"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(450, 652)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(446, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "二変量正規母集団の平均ベクトル要素μ　の事後分布："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(450, 564)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(446, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "二変量正規母集団の平均ベクトル要素μ　の事前分布："
        '
        'LabelatoJiyu1
        '
        Me.LabelatoJiyu1.Location = New System.Drawing.Point(522, 668)
        Me.LabelatoJiyu1.Name = "LabelatoJiyu1"
        Me.LabelatoJiyu1.Size = New System.Drawing.Size(32, 15)
        Me.LabelatoJiyu1.TabIndex = 113
        Me.LabelatoJiyu1.Text = "****"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(554, 668)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 16)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "の標準ｔ分布に従う。"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(466, 668)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "は自由度"
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(214, 504)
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
        Me.maeHeikinBar.Location = New System.Drawing.Point(214, 228)
        Me.maeHeikinBar.Maximum = 1000
        Me.maeHeikinBar.Minimum = -1000
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar.TabIndex = 143
        Me.maeHeikinBar.TickFrequency = 40
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(253, 160)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 8)
        Me.Label31.TabIndex = 147
        Me.Label31.Text = "02"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(349, 160)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(8, 8)
        Me.Label36.TabIndex = 150
        Me.Label36.Text = "0"
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(178, 228)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin.TabIndex = 153
        Me.LabelmaeHeikin.Text = "0"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin2
        '
        Me.LabelmaeHeikin2.Location = New System.Drawing.Point(178, 280)
        Me.LabelmaeHeikin2.Name = "LabelmaeHeikin2"
        Me.LabelmaeHeikin2.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin2.TabIndex = 154
        Me.LabelmaeHeikin2.Text = "0 "
        Me.LabelmaeHeikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(180, 504)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin.TabIndex = 155
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Location = New System.Drawing.Point(186, 616)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa.TabIndex = 156
        Me.Labelheihouwa.Text = "100"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelmaeshaku
        '
        Me.Labelmaeshaku.Location = New System.Drawing.Point(187, 336)
        Me.Labelmaeshaku.Name = "Labelmaeshaku"
        Me.Labelmaeshaku.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeshaku.TabIndex = 157
        Me.Labelmaeshaku.Text = "100"
        Me.Labelmaeshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(437, 304)
        Me.Labelleft.Name = "Labelleft"
        Me.Labelleft.Size = New System.Drawing.Size(40, 16)
        Me.Labelleft.TabIndex = 158
        Me.Labelleft.Text = "-100"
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
        Me.TrackBarKagen.BackColor = System.Drawing.SystemColors.ControlLightLight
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
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(984, 668)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 182
        Me.Label49.Text = ")"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(920, 668)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 181
        Me.Label47.Text = "±"
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(938, 668)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(45, 15)
        Me.LabelKakushin2.TabIndex = 180
        Me.LabelKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(871, 668)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(45, 15)
        Me.LabelKakushin.TabIndex = 179
        Me.LabelKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(858, 668)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 23)
        Me.Label44.TabIndex = 178
        Me.Label44.Text = "("
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(683, 668)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(174, 15)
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
        Me.Label26.Location = New System.Drawing.Point(452, 328)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 16)
        Me.Label26.TabIndex = 184
        Me.Label26.Text = "範囲上限"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(452, 360)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 16)
        Me.Label27.TabIndex = 183
        Me.Label27.Text = "範囲下限"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(736, 444)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 18)
        Me.Label53.TabIndex = 202
        Me.Label53.Text = "の間で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniU2
        '
        Me.LabelmaeHanniU2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniU2.Location = New System.Drawing.Point(688, 444)
        Me.LabelmaeHanniU2.Name = "LabelmaeHanniU2"
        Me.LabelmaeHanniU2.Size = New System.Drawing.Size(48, 18)
        Me.LabelmaeHanniU2.TabIndex = 201
        Me.LabelmaeHanniU2.Text = "1"
        Me.LabelmaeHanniU2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(664, 444)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 18)
        Me.Label55.TabIndex = 200
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniL2
        '
        Me.LabelmaeHanniL2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelmaeHanniL2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniL2.Location = New System.Drawing.Point(616, 444)
        Me.LabelmaeHanniL2.Name = "LabelmaeHanniL2"
        Me.LabelmaeHanniL2.Size = New System.Drawing.Size(48, 18)
        Me.LabelmaeHanniL2.TabIndex = 199
        Me.LabelmaeHanniL2.Text = "0"
        Me.LabelmaeHanniL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'proValue2
        '
        Me.proValue2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.proValue2.Location = New System.Drawing.Point(896, 444)
        Me.proValue2.Name = "proValue2"
        Me.proValue2.Size = New System.Drawing.Size(80, 18)
        Me.proValue2.TabIndex = 198
        Me.proValue2.Text = "1"
        Me.proValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(736, 412)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(160, 18)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "の間で存在する確率≒"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniU1
        '
        Me.LabelmaeHanniU1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniU1.Location = New System.Drawing.Point(688, 412)
        Me.LabelmaeHanniU1.Name = "LabelmaeHanniU1"
        Me.LabelmaeHanniU1.Size = New System.Drawing.Size(48, 18)
        Me.LabelmaeHanniU1.TabIndex = 195
        Me.LabelmaeHanniU1.Text = "1"
        Me.LabelmaeHanniU1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(664, 412)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 18)
        Me.Label25.TabIndex = 194
        Me.Label25.Text = "と"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniL1
        '
        Me.LabelmaeHanniL1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelmaeHanniL1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniL1.Location = New System.Drawing.Point(616, 412)
        Me.LabelmaeHanniL1.Name = "LabelmaeHanniL1"
        Me.LabelmaeHanniL1.Size = New System.Drawing.Size(48, 18)
        Me.LabelmaeHanniL1.TabIndex = 193
        Me.LabelmaeHanniL1.Text = "0"
        Me.LabelmaeHanniL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'proValue
        '
        Me.proValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.proValue.Location = New System.Drawing.Point(896, 412)
        Me.proValue.Name = "proValue"
        Me.proValue.Size = New System.Drawing.Size(80, 18)
        Me.proValue.TabIndex = 192
        Me.proValue.Text = "***"
        Me.proValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(125, 304)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 8)
        Me.Label46.TabIndex = 204
        Me.Label46.Text = "02"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(140, 200)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 8)
        Me.Label19.TabIndex = 207
        Me.Label19.Text = "0"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(201, 192)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 206
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 192)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(193, 16)
        Me.Label21.TabIndex = 205
        Me.Label21.Text = "事前分布の標本数ｎ"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(162, 416)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 8)
        Me.Label33.TabIndex = 210
        Me.Label33.Text = "022"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(8, 385)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(168, 40)
        Me.Label50.TabIndex = 208
        Me.Label50.Text = "自然共役事前分布の尺度行列Λ　の対角要素λ"
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(180, 554)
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
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(214, 552)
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
        Me.Labelheihouwa2.Location = New System.Drawing.Point(186, 664)
        Me.Labelheihouwa2.Name = "Labelheihouwa2"
        Me.Labelheihouwa2.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa2.TabIndex = 219
        Me.Labelheihouwa2.Text = "100"
        Me.Labelheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar2
        '
        Me.heihouwaBar2.AutoSize = False
        Me.heihouwaBar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar2.LargeChange = 1
        Me.heihouwaBar2.Location = New System.Drawing.Point(214, 664)
        Me.heihouwaBar2.Maximum = 3000
        Me.heihouwaBar2.Minimum = 1
        Me.heihouwaBar2.Name = "heihouwaBar2"
        Me.heihouwaBar2.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar2.TabIndex = 218
        Me.heihouwaBar2.TickFrequency = 100
        Me.heihouwaBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2.Value = 400
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(8, 664)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(178, 32)
        Me.Label57.TabIndex = 217
        Me.Label57.Text = "ｘ  の観測値の偏差平方和"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(136, 56)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(304, 48)
        Me.Label62.TabIndex = 226
        Me.Label62.Text = "二変量正規母集団(確率変数x　、x　の平均ベクトル(μ　、μ　)、サンプル数ｎ、分散共分散行列Σ)についての事前情報が得られていない場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(304, 64)
        Me.Label9.TabIndex = 227
        Me.Label9.Text = "二変量正規母集団の事後分布の自然共役事前分布の平均ベクトル、サンプル数、尺度行列がそれぞれ(μ 　 、μ 　 )　、ｎ　 、Λ　である場合"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 224)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(170, 32)
        Me.Label30.TabIndex = 231
        Me.Label30.Text = "自然共役事前分布の平均ベクトルの要素μ"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(125, 248)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(16, 8)
        Me.Label48.TabIndex = 233
        Me.Label48.Text = "01"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 280)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(170, 32)
        Me.Label66.TabIndex = 234
        Me.Label66.Text = "自然共役事前分布の平均ベクトルの要素μ"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 464)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 16)
        Me.Label10.TabIndex = 236
        Me.Label10.Text = "観測値の標本数　ｎ"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(142, 511)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 8)
        Me.Label17.TabIndex = 239
        Me.Label17.Text = "1"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 501)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(178, 32)
        Me.Label67.TabIndex = 238
        Me.Label67.Text = "ｘ　の観測値の平均 ｘ　"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(142, 562)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 8)
        Me.Label54.TabIndex = 241
        Me.Label54.Text = "2"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(8, 552)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(178, 32)
        Me.Label68.TabIndex = 240
        Me.Label68.Text = "ｘ　の観測値の平均 ｘ　"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(448, 408)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(176, 32)
        Me.Label71.TabIndex = 244
        Me.Label71.Text = "周辺事前分布で二変量正規分布の平均ベクトルの要素μ　が"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(448, 444)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(176, 32)
        Me.Label72.TabIndex = 245
        Me.Label72.Text = "周辺事前分布で二変量正規分布の平均ベクトルの要素μ　が"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(984, 588)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(8, 16)
        Me.Label42.TabIndex = 260
        Me.Label42.Text = ")"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(920, 588)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 15)
        Me.Label43.TabIndex = 259
        Me.Label43.Text = "±"
        '
        'LabelmaeKakushin2
        '
        Me.LabelmaeKakushin2.Location = New System.Drawing.Point(938, 588)
        Me.LabelmaeKakushin2.Name = "LabelmaeKakushin2"
        Me.LabelmaeKakushin2.Size = New System.Drawing.Size(45, 15)
        Me.LabelmaeKakushin2.TabIndex = 258
        Me.LabelmaeKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeKakushin
        '
        Me.LabelmaeKakushin.Location = New System.Drawing.Point(871, 588)
        Me.LabelmaeKakushin.Name = "LabelmaeKakushin"
        Me.LabelmaeKakushin.Size = New System.Drawing.Size(45, 15)
        Me.LabelmaeKakushin.TabIndex = 257
        Me.LabelmaeKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(858, 588)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 23)
        Me.Label74.TabIndex = 256
        Me.Label74.Text = "("
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(713, 588)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(144, 15)
        Me.Label75.TabIndex = 255
        Me.Label75.Text = "事前分布の95％確信区間"
        '
        'LabelmJiyu1
        '
        Me.LabelmJiyu1.Location = New System.Drawing.Point(553, 588)
        Me.LabelmJiyu1.Name = "LabelmJiyu1"
        Me.LabelmJiyu1.Size = New System.Drawing.Size(32, 15)
        Me.LabelmJiyu1.TabIndex = 254
        Me.LabelmJiyu1.Text = "****"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(585, 588)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(128, 16)
        Me.Label77.TabIndex = 253
        Me.Label77.Text = "の標準ｔ分布に従う。"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(497, 588)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(56, 16)
        Me.Label78.TabIndex = 252
        Me.Label78.Text = "は自由度"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(654, 573)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(8, 8)
        Me.Label73.TabIndex = 262
        Me.Label73.Text = "1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(207, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 8)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "01"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(163, 358)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 8)
        Me.Label14.TabIndex = 267
        Me.Label14.Text = "011"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 328)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 40)
        Me.Label23.TabIndex = 266
        Me.Label23.Text = "自然共役事前分布の尺度行列Λ　の対角要素λ"
        '
        'Labelmaeshaku2
        '
        Me.Labelmaeshaku2.Location = New System.Drawing.Point(188, 392)
        Me.Labelmaeshaku2.Name = "Labelmaeshaku2"
        Me.Labelmaeshaku2.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeshaku2.TabIndex = 265
        Me.Labelmaeshaku2.Text = "100"
        Me.Labelmaeshaku2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeshakuBar2
        '
        Me.maeshakuBar2.AutoSize = False
        Me.maeshakuBar2.LargeChange = 1
        Me.maeshakuBar2.Location = New System.Drawing.Point(214, 392)
        Me.maeshakuBar2.Maximum = 3000
        Me.maeshakuBar2.Minimum = 1
        Me.maeshakuBar2.Name = "maeshakuBar2"
        Me.maeshakuBar2.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar2.TabIndex = 264
        Me.maeshakuBar2.TickFrequency = 40
        Me.maeshakuBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar2.Value = 400
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(984, 708)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 16)
        Me.Label12.TabIndex = 288
        Me.Label12.Text = ")"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(920, 708)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 15)
        Me.Label32.TabIndex = 287
        Me.Label32.Text = "±"
        '
        'LabelKakushin22
        '
        Me.LabelKakushin22.Location = New System.Drawing.Point(938, 708)
        Me.LabelKakushin22.Name = "LabelKakushin22"
        Me.LabelKakushin22.Size = New System.Drawing.Size(45, 15)
        Me.LabelKakushin22.TabIndex = 286
        Me.LabelKakushin22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin12
        '
        Me.LabelKakushin12.Location = New System.Drawing.Point(871, 708)
        Me.LabelKakushin12.Name = "LabelKakushin12"
        Me.LabelKakushin12.Size = New System.Drawing.Size(45, 15)
        Me.LabelKakushin12.TabIndex = 285
        Me.LabelKakushin12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(858, 708)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 23)
        Me.Label37.TabIndex = 284
        Me.Label37.Text = "("
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(683, 708)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(174, 15)
        Me.Label38.TabIndex = 283
        Me.Label38.Text = "事後分布の95％確信区間"
        '
        'LabelatoJiyu2
        '
        Me.LabelatoJiyu2.Location = New System.Drawing.Point(522, 708)
        Me.LabelatoJiyu2.Name = "LabelatoJiyu2"
        Me.LabelatoJiyu2.Size = New System.Drawing.Size(32, 15)
        Me.LabelatoJiyu2.TabIndex = 272
        Me.LabelatoJiyu2.Text = "****"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(554, 708)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(128, 16)
        Me.Label83.TabIndex = 271
        Me.Label83.Text = "の標準ｔ分布に従う。"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(466, 708)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(56, 16)
        Me.Label84.TabIndex = 270
        Me.Label84.Text = "は自由度"
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(865, 692)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(56, 16)
        Me.Label85.TabIndex = 269
        Me.Label85.Text = "(青線）"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(450, 692)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(446, 16)
        Me.Label86.TabIndex = 268
        Me.Label86.Text = "二変量正規母集団の平均ベクトル要素μ　の事後分布："
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(653, 620)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(8, 8)
        Me.Label87.TabIndex = 311
        Me.Label87.Text = "2"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(984, 628)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(8, 16)
        Me.Label89.TabIndex = 309
        Me.Label89.Text = ")"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(920, 628)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(16, 15)
        Me.Label90.TabIndex = 308
        Me.Label90.Text = "±"
        '
        'LabelmaeKakushin22
        '
        Me.LabelmaeKakushin22.Location = New System.Drawing.Point(938, 628)
        Me.LabelmaeKakushin22.Name = "LabelmaeKakushin22"
        Me.LabelmaeKakushin22.Size = New System.Drawing.Size(45, 15)
        Me.LabelmaeKakushin22.TabIndex = 307
        Me.LabelmaeKakushin22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeKakushin12
        '
        Me.LabelmaeKakushin12.Location = New System.Drawing.Point(871, 628)
        Me.LabelmaeKakushin12.Name = "LabelmaeKakushin12"
        Me.LabelmaeKakushin12.Size = New System.Drawing.Size(45, 15)
        Me.LabelmaeKakushin12.TabIndex = 306
        Me.LabelmaeKakushin12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(858, 628)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 23)
        Me.Label93.TabIndex = 305
        Me.Label93.Text = "("
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(713, 628)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(144, 15)
        Me.Label94.TabIndex = 304
        Me.Label94.Text = "事前分布の95％確信区間"
        '
        'LabelmJiyu2
        '
        Me.LabelmJiyu2.Location = New System.Drawing.Point(553, 628)
        Me.LabelmJiyu2.Name = "LabelmJiyu2"
        Me.LabelmJiyu2.Size = New System.Drawing.Size(32, 15)
        Me.LabelmJiyu2.TabIndex = 303
        Me.LabelmJiyu2.Text = "****"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(585, 628)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(128, 16)
        Me.Label96.TabIndex = 302
        Me.Label96.Text = "の標準ｔ分布に従う。"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(497, 628)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(56, 16)
        Me.Label97.TabIndex = 301
        Me.Label97.Text = "は自由度"
        '
        'Label118
        '
        Me.Label118.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label118.Location = New System.Drawing.Point(857, 612)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(94, 16)
        Me.Label118.TabIndex = 290
        Me.Label118.Text = "（薄青線）"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(450, 612)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(446, 16)
        Me.Label119.TabIndex = 289
        Me.Label119.Text = "二変量正規母集団の平均ベクトル要素μ　の事前分布："
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(448, 524)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(184, 32)
        Me.Label120.TabIndex = 323
        Me.Label120.Text = "周辺事後分布で二変量正規分布の平均ベクトルの要素μ　が"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(448, 484)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(184, 32)
        Me.Label121.TabIndex = 322
        Me.Label121.Text = "周辺事後分布で二変量正規分布の平均ベクトルの要素μ　が"
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(736, 524)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(160, 18)
        Me.Label122.TabIndex = 321
        Me.Label122.Text = "の間で存在する確率≒"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniU2
        '
        Me.LabelHanniU2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniU2.Location = New System.Drawing.Point(688, 524)
        Me.LabelHanniU2.Name = "LabelHanniU2"
        Me.LabelHanniU2.Size = New System.Drawing.Size(48, 18)
        Me.LabelHanniU2.TabIndex = 320
        Me.LabelHanniU2.Text = "1"
        Me.LabelHanniU2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(664, 524)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(22, 18)
        Me.Label124.TabIndex = 319
        Me.Label124.Text = "と"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniL2
        '
        Me.LabelHanniL2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelHanniL2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniL2.Location = New System.Drawing.Point(616, 524)
        Me.LabelHanniL2.Name = "LabelHanniL2"
        Me.LabelHanniL2.Size = New System.Drawing.Size(48, 18)
        Me.LabelHanniL2.TabIndex = 318
        Me.LabelHanniL2.Text = "0"
        Me.LabelHanniL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postValue2
        '
        Me.postValue2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.postValue2.Location = New System.Drawing.Point(896, 524)
        Me.postValue2.Name = "postValue2"
        Me.postValue2.Size = New System.Drawing.Size(80, 18)
        Me.postValue2.TabIndex = 317
        Me.postValue2.Text = "1"
        Me.postValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(736, 492)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(160, 18)
        Me.Label127.TabIndex = 316
        Me.Label127.Text = "の間で存在する確率≒"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniU1
        '
        Me.LabelHanniU1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniU1.Location = New System.Drawing.Point(688, 492)
        Me.LabelHanniU1.Name = "LabelHanniU1"
        Me.LabelHanniU1.Size = New System.Drawing.Size(48, 18)
        Me.LabelHanniU1.TabIndex = 315
        Me.LabelHanniU1.Text = "1"
        Me.LabelHanniU1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(664, 492)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(22, 18)
        Me.Label129.TabIndex = 314
        Me.Label129.Text = "と"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniL1
        '
        Me.LabelHanniL1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelHanniL1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniL1.Location = New System.Drawing.Point(616, 492)
        Me.LabelHanniL1.Name = "LabelHanniL1"
        Me.LabelHanniL1.Size = New System.Drawing.Size(48, 18)
        Me.LabelHanniL1.TabIndex = 313
        Me.LabelHanniL1.Text = "0"
        Me.LabelHanniL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postValue
        '
        Me.postValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.postValue.Location = New System.Drawing.Point(896, 492)
        Me.postValue.Name = "postValue"
        Me.postValue.Size = New System.Drawing.Size(80, 18)
        Me.postValue.TabIndex = 312
        Me.postValue.Text = "***"
        Me.postValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(640, 16)
        Me.HScrollBar1.Maximum = 909
        Me.HScrollBar1.Minimum = -900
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
        Me.ButtonReSet.Location = New System.Drawing.Point(0, 118)
        Me.ButtonReSet.Name = "ButtonReSet"
        Me.ButtonReSet.Size = New System.Drawing.Size(104, 23)
        Me.ButtonReSet.TabIndex = 329
        Me.ButtonReSet.Text = "初期値にもどす"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(191, 80)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 8)
        Me.Label35.TabIndex = 330
        Me.Label35.Text = "1"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(226, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 8)
        Me.Label7.TabIndex = 331
        Me.Label7.Text = "2"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(308, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 8)
        Me.Label13.TabIndex = 332
        Me.Label13.Text = "0"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(69, 355)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 8)
        Me.Label20.TabIndex = 333
        Me.Label20.Text = "0"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(69, 415)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 8)
        Me.Label22.TabIndex = 334
        Me.Label22.Text = "0"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(654, 700)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 8)
        Me.Label24.TabIndex = 335
        Me.Label24.Text = "2"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(590, 544)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(8, 8)
        Me.Label28.TabIndex = 336
        Me.Label28.Text = "2"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(591, 504)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(8, 8)
        Me.Label34.TabIndex = 337
        Me.Label34.Text = "1"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(590, 464)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(8, 8)
        Me.Label39.TabIndex = 338
        Me.Label39.Text = "2"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(654, 660)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(8, 8)
        Me.Label40.TabIndex = 339
        Me.Label40.Text = "1"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(589, 426)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(8, 8)
        Me.Label41.TabIndex = 340
        Me.Label41.Text = "1"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(20, 626)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 8)
        Me.Label29.TabIndex = 341
        Me.Label29.Text = "1"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(19, 674)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(8, 8)
        Me.Label51.TabIndex = 342
        Me.Label51.Text = "2"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(19, 511)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(8, 8)
        Me.Label52.TabIndex = 343
        Me.Label52.Text = "1"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(19, 563)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(8, 8)
        Me.Label56.TabIndex = 344
        Me.Label56.Text = "2"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(339, 64)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(8, 8)
        Me.Label58.TabIndex = 345
        Me.Label58.Text = "1"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(365, 64)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(8, 8)
        Me.Label59.TabIndex = 346
        Me.Label59.Text = "2"
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 347
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(129, 495)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 6)
        Me.Label60.TabIndex = 348
        Me.Label60.Text = "―"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(130, 546)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 6)
        Me.Label61.TabIndex = 349
        Me.Label61.Text = "―"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 350
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 141)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 23)
        Me.switch.TabIndex = 533
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Labelmyuumyuu
        '
        Me.Labelmyuumyuu.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelmyuumyuu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelmyuumyuu.Location = New System.Drawing.Point(448, 391)
        Me.Labelmyuumyuu.Name = "Labelmyuumyuu"
        Me.Labelmyuumyuu.Size = New System.Drawing.Size(526, 12)
        Me.Labelmyuumyuu.TabIndex = 534
        Me.Labelmyuumyuu.Text = "μ1, μ2 are mean vector elements of  bivariate normal population."
        Me.Labelmyuumyuu.Visible = False
        '
        'Form14
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 724)
        Me.Controls.Add(Me.Labelmyuumyuu)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Labelmaeshaku)
        Me.Controls.Add(Me.Labelmaeshaku2)
        Me.Controls.Add(Me.Labelheihouwa2)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Labelheihouwa)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.ButtonReSet)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.LabelHanniU2)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.LabelHanniL2)
        Me.Controls.Add(Me.postValue2)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.LabelHanniU1)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.LabelHanniL1)
        Me.Controls.Add(Me.postValue)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.LabelmaeKakushin22)
        Me.Controls.Add(Me.LabelmaeKakushin12)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.LabelmJiyu2)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.LabelKakushin22)
        Me.Controls.Add(Me.LabelKakushin12)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.LabelatoJiyu2)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.maeshakuBar2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.LabelmaeKakushin2)
        Me.Controls.Add(Me.LabelmaeKakushin)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.LabelmJiyu1)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.heihouwaBar2)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Labelkansokuheikin2)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.LabelmaeHanniU2)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.LabelmaeHanniL2)
        Me.Controls.Add(Me.proValue2)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.LabelmaeHanniU1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.LabelmaeHanniL1)
        Me.Controls.Add(Me.proValue)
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
        Me.Controls.Add(Me.LabelmaeHeikin2)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.LabelatoJiyu1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.maeshakuBar)
        Me.Controls.Add(Me.Label15)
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
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label74)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 915)
        Me.Name = "Form14"
        Me.ShowInTaskbar = False
        Me.Text = "二変量正規母集団の平均ベクトルの各要素の周辺事後確率分布を推測する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
