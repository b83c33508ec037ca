Partial Public Class Form11
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelJogen = New System.Windows.Forms.Panel()
        Me.heihouwaBar = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonVer = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.yokoScaleBar = New System.Windows.Forms.TrackBar()
        Me.Labelheihouwa = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LabelJigojiyudo = New System.Windows.Forms.Label()
        Me.LabelJigoshaku = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ChuiLabel = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.LabelSaidai = New System.Windows.Forms.Label()
        Me.LabelHanbun = New System.Windows.Forms.Label()
        Me.LabelPost = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Labelheihouwa2 = New System.Windows.Forms.Label()
        Me.heihouwaBar2 = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.LabelFchi = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin3 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin3 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar3 = New System.Windows.Forms.TrackBar()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Labelheihouwa3 = New System.Windows.Forms.Label()
        Me.heihouwaBar3 = New System.Windows.Forms.TrackBar()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.NumericUpDown03 = New System.Windows.Forms.NumericUpDown()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.maeHeikinBar3 = New System.Windows.Forms.TrackBar()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin2 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar2 = New System.Windows.Forms.TrackBar()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.NumericUpDown02 = New System.Windows.Forms.NumericUpDown()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin2 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar()
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown01 = New System.Windows.Forms.NumericUpDown()
        Me.maeHeikinBar2 = New System.Windows.Forms.TrackBar()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.hikakuBar3 = New System.Windows.Forms.TrackBar()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.hikakuBar2 = New System.Windows.Forms.TrackBar()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.hikakuBar = New System.Windows.Forms.TrackBar()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Labelgoheikin3 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Labelheikin3 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Labelsample3 = New System.Windows.Forms.Label()
        Me.Labelgoheikin2 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Labelheikin2 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Labelsample2 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Labelgoheikin = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Labelheikin = New System.Windows.Forms.Label()
        Me.Labelshakubo = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Labelsample = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.shabunboLabel = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Labelmaeheihouwa3 = New System.Windows.Forms.Label()
        Me.maebunsanBar3 = New System.Windows.Forms.TrackBar()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Labelmaeheihouwa2 = New System.Windows.Forms.Label()
        Me.maebunsanBar2 = New System.Windows.Forms.TrackBar()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Labelmaeheihouwa = New System.Windows.Forms.Label()
        Me.maebunsanBar = New System.Windows.Forms.TrackBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.fLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.switch = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.LabelTEIGI = New System.Windows.Forms.Label()
        Me.PanelBar = New System.Windows.Forms.Panel()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hikakuBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hikakuBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hikakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(500, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 1)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(500, 290)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 1)
        Me.Panel2.TabIndex = 12
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(500, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 254)
        Me.Panel3.TabIndex = 13
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(1000, 40)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 254)
        Me.Panel4.TabIndex = 14
        '
        'PanelJogen
        '
        Me.PanelJogen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelJogen.Location = New System.Drawing.Point(500, 40)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 24
        '
        'heihouwaBar
        '
        Me.heihouwaBar.AutoSize = False
        Me.heihouwaBar.LargeChange = 1
        Me.heihouwaBar.Location = New System.Drawing.Point(222, 537)
        Me.heihouwaBar.Maximum = 1000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar.TabIndex = 68
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 100
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 20)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(143, 425)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown1.TabIndex = 58
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(112, 76)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 57
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(112, 18)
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
        Me.Button4.Size = New System.Drawing.Size(104, 22)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "説明書を見る"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 22)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 22)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "Menuにもどる"
        '
        'ButtonVer
        '
        Me.ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonVer.Location = New System.Drawing.Point(0, 44)
        Me.ButtonVer.Name = "ButtonVer"
        Me.ButtonVer.Size = New System.Drawing.Size(104, 22)
        Me.ButtonVer.TabIndex = 51
        Me.ButtonVer.Text = "バージョン情報"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 22)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "note"
        '
        'yokoScaleBar
        '
        Me.yokoScaleBar.Location = New System.Drawing.Point(703, 376)
        Me.yokoScaleBar.Maximum = 5
        Me.yokoScaleBar.Name = "yokoScaleBar"
        Me.yokoScaleBar.Size = New System.Drawing.Size(232, 45)
        Me.yokoScaleBar.TabIndex = 69
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheihouwa.Location = New System.Drawing.Point(180, 537)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa.TabIndex = 73
        Me.Labelheihouwa.Text = "0"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(1010, 588)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(8, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "）"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(970, 588)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 113
        Me.Label23.Text = "，"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(946, 588)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 111
        Me.Label21.Text = "（"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(808, 610)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(209, 16)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "(F(ｍ，ｎ)は自由度ｍ、ｎのF分布)"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(938, 588)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 16)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "F"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(929, 588)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 16)
        Me.Label31.TabIndex = 123
        Me.Label31.Text = "："
        '
        'LabelJigojiyudo
        '
        Me.LabelJigojiyudo.Location = New System.Drawing.Point(962, 588)
        Me.LabelJigojiyudo.Name = "LabelJigojiyudo"
        Me.LabelJigojiyudo.Size = New System.Drawing.Size(8, 16)
        Me.LabelJigojiyudo.TabIndex = 135
        Me.LabelJigojiyudo.Text = "3"
        Me.LabelJigojiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigoshaku
        '
        Me.LabelJigoshaku.Location = New System.Drawing.Point(986, 588)
        Me.LabelJigoshaku.Name = "LabelJigoshaku"
        Me.LabelJigoshaku.Size = New System.Drawing.Size(18, 15)
        Me.LabelJigoshaku.TabIndex = 136
        Me.LabelJigoshaku.Text = "09"
        Me.LabelJigoshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(489, 380)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(214, 14)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "グラフ横軸のスケールを変える"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(711, 416)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "1"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(751, 416)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(791, 416)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 140
        Me.Label39.Text = "10"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(831, 416)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 141
        Me.Label40.Text = "15"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(871, 416)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 142
        Me.Label41.Text = "20"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(911, 416)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 143
        Me.Label42.Text = "25"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(498, 296)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 16)
        Me.Label44.TabIndex = 160
        Me.Label44.Text = "0"
        '
        'ChuiLabel
        '
        Me.ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChuiLabel.ForeColor = System.Drawing.Color.Red
        Me.ChuiLabel.Location = New System.Drawing.Point(514, 360)
        Me.ChuiLabel.Name = "ChuiLabel"
        Me.ChuiLabel.Size = New System.Drawing.Size(480, 12)
        Me.ChuiLabel.TabIndex = 161
        Me.ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
        Me.ChuiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChuiLabel.Visible = False
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(600, 312)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 163
        Me.TrackBarJogen.TickFrequency = 5
        '
        'LabelSaidai
        '
        Me.LabelSaidai.Location = New System.Drawing.Point(960, 294)
        Me.LabelSaidai.Name = "LabelSaidai"
        Me.LabelSaidai.Size = New System.Drawing.Size(40, 16)
        Me.LabelSaidai.TabIndex = 164
        Me.LabelSaidai.Text = "1"
        Me.LabelSaidai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelHanbun
        '
        Me.LabelHanbun.Location = New System.Drawing.Point(730, 294)
        Me.LabelHanbun.Name = "LabelHanbun"
        Me.LabelHanbun.Size = New System.Drawing.Size(40, 16)
        Me.LabelHanbun.TabIndex = 165
        Me.LabelHanbun.Text = "0.5"
        Me.LabelHanbun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPost
        '
        Me.LabelPost.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPost.Location = New System.Drawing.Point(945, 646)
        Me.LabelPost.Name = "LabelPost"
        Me.LabelPost.Size = New System.Drawing.Size(64, 17)
        Me.LabelPost.TabIndex = 212
        Me.LabelPost.Text = "0"
        Me.LabelPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(568, 322)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(32, 16)
        Me.LabelJogen.TabIndex = 219
        Me.LabelJogen.Text = "0"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(477, 322)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(91, 16)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "範囲上限"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(143, 460)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown2.TabIndex = 254
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Labelheihouwa2
        '
        Me.Labelheihouwa2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheihouwa2.Location = New System.Drawing.Point(180, 569)
        Me.Labelheihouwa2.Name = "Labelheihouwa2"
        Me.Labelheihouwa2.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa2.TabIndex = 257
        Me.Labelheihouwa2.Text = "0"
        Me.Labelheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar2
        '
        Me.heihouwaBar2.AutoSize = False
        Me.heihouwaBar2.LargeChange = 1
        Me.heihouwaBar2.Location = New System.Drawing.Point(222, 569)
        Me.heihouwaBar2.Maximum = 1000
        Me.heihouwaBar2.Minimum = 1
        Me.heihouwaBar2.Name = "heihouwaBar2"
        Me.heihouwaBar2.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar2.TabIndex = 256
        Me.heihouwaBar2.TickFrequency = 100
        Me.heihouwaBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2.Value = 100
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(128, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(370, 31)
        Me.Label9.TabIndex = 269
        Me.Label9.Text = "3つの正規母集団①②③の分散 についての事前情報が得られていない場合"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(785, 646)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(160, 18)
        Me.Label80.TabIndex = 289
        Me.Label80.Text = "以下の値を取る確率≒"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFchi
        '
        Me.LabelFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelFchi.Location = New System.Drawing.Point(727, 646)
        Me.LabelFchi.Name = "LabelFchi"
        Me.LabelFchi.Size = New System.Drawing.Size(48, 20)
        Me.LabelFchi.TabIndex = 291
        Me.LabelFchi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(224, 437)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 8)
        Me.Label116.TabIndex = 424
        Me.Label116.Text = "1"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(224, 474)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(16, 8)
        Me.Label117.TabIndex = 425
        Me.Label117.Text = "2"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(225, 509)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(16, 8)
        Me.Label118.TabIndex = 427
        Me.Label118.Text = "3"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(182, 497)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(48, 16)
        Me.Label119.TabIndex = 429
        Me.Label119.Text = "平均x"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(182, 462)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(48, 16)
        Me.Label120.TabIndex = 428
        Me.Label120.Text = "平均x"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(182, 425)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(48, 16)
        Me.Label121.TabIndex = 426
        Me.Label121.Text = "平均x"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(231, 240)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(16, 8)
        Me.Label122.TabIndex = 371
        Me.Label122.Text = "02"
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(232, 198)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(16, 8)
        Me.Label123.TabIndex = 387
        Me.Label123.Text = "01"
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(177, 227)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(64, 16)
        Me.Label136.TabIndex = 423
        Me.Label136.Text = "平均μ"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(177, 186)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(64, 16)
        Me.Label137.TabIndex = 422
        Me.Label137.Text = "平均μ"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(231, 278)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(16, 8)
        Me.Label138.TabIndex = 409
        Me.Label138.Text = "03"
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(177, 265)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(64, 16)
        Me.Label139.TabIndex = 421
        Me.Label139.Text = "平均μ"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin3
        '
        Me.LabelmaeHeikin3.Location = New System.Drawing.Point(232, 265)
        Me.LabelmaeHeikin3.Name = "LabelmaeHeikin3"
        Me.LabelmaeHeikin3.Size = New System.Drawing.Size(44, 23)
        Me.LabelmaeHeikin3.TabIndex = 408
        Me.LabelmaeHeikin3.Text = "***"
        Me.LabelmaeHeikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(7, 257)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(126, 16)
        Me.Label147.TabIndex = 410
        Me.Label147.Text = "事前正規分布　"
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(7, 489)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(126, 16)
        Me.Label148.TabIndex = 407
        Me.Label148.Text = "③の観測値の"
        '
        'Labelkansokuheikin3
        '
        Me.Labelkansokuheikin3.Location = New System.Drawing.Point(232, 497)
        Me.Labelkansokuheikin3.Name = "Labelkansokuheikin3"
        Me.Labelkansokuheikin3.Size = New System.Drawing.Size(44, 16)
        Me.Labelkansokuheikin3.TabIndex = 406
        Me.Labelkansokuheikin3.Text = "0"
        Me.Labelkansokuheikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar3
        '
        Me.kansokuheikinBar3.AutoSize = False
        Me.kansokuheikinBar3.LargeChange = 1
        Me.kansokuheikinBar3.Location = New System.Drawing.Point(280, 497)
        Me.kansokuheikinBar3.Maximum = 1000
        Me.kansokuheikinBar3.Minimum = -1000
        Me.kansokuheikinBar3.Name = "kansokuheikinBar3"
        Me.kansokuheikinBar3.Size = New System.Drawing.Size(200, 45)
        Me.kansokuheikinBar3.TabIndex = 405
        Me.kansokuheikinBar3.TickFrequency = 40
        Me.kansokuheikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(169, 609)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(12, 8)
        Me.Label149.TabIndex = 404
        Me.Label149.Text = "3"
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(169, 601)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(12, 8)
        Me.Label150.TabIndex = 403
        Me.Label150.Text = "2"
        '
        'Labelheihouwa3
        '
        Me.Labelheihouwa3.Location = New System.Drawing.Point(180, 601)
        Me.Labelheihouwa3.Name = "Labelheihouwa3"
        Me.Labelheihouwa3.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa3.TabIndex = 402
        Me.Labelheihouwa3.Text = "100"
        Me.Labelheihouwa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar3
        '
        Me.heihouwaBar3.AutoSize = False
        Me.heihouwaBar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar3.LargeChange = 1
        Me.heihouwaBar3.Location = New System.Drawing.Point(222, 601)
        Me.heihouwaBar3.Maximum = 1000
        Me.heihouwaBar3.Minimum = 1
        Me.heihouwaBar3.Name = "heihouwaBar3"
        Me.heihouwaBar3.Size = New System.Drawing.Size(230, 25)
        Me.heihouwaBar3.TabIndex = 401
        Me.heihouwaBar3.TickFrequency = 100
        Me.heihouwaBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar3.Value = 100
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(10, 596)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(178, 28)
        Me.Label151.TabIndex = 400
        Me.Label151.Text = "③の観測値の偏差平方和S"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(134, 516)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(12, 8)
        Me.Label152.TabIndex = 398
        Me.Label152.Text = "3"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown3.Location = New System.Drawing.Point(143, 497)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown3.TabIndex = 397
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(7, 505)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(132, 16)
        Me.Label153.TabIndex = 399
        Me.Label153.Text = "標本数ｎ"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(119, 286)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(16, 8)
        Me.Label154.TabIndex = 396
        Me.Label154.Text = "03"
        '
        'NumericUpDown03
        '
        Me.NumericUpDown03.BackColor = System.Drawing.Color.White
        Me.NumericUpDown03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown03.Location = New System.Drawing.Point(137, 265)
        Me.NumericUpDown03.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.NumericUpDown03.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown03.Name = "NumericUpDown03"
        Me.NumericUpDown03.ReadOnly = True
        Me.NumericUpDown03.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown03.TabIndex = 395
        Me.NumericUpDown03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown03.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(7, 273)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(120, 16)
        Me.Label155.TabIndex = 394
        Me.Label155.Text = "③´の標本数ｎ"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'maeHeikinBar3
        '
        Me.maeHeikinBar3.AutoSize = False
        Me.maeHeikinBar3.LargeChange = 1
        Me.maeHeikinBar3.Location = New System.Drawing.Point(280, 265)
        Me.maeHeikinBar3.Maximum = 1000
        Me.maeHeikinBar3.Minimum = -1000
        Me.maeHeikinBar3.Name = "maeHeikinBar3"
        Me.maeHeikinBar3.Size = New System.Drawing.Size(200, 45)
        Me.maeHeikinBar3.TabIndex = 393
        Me.maeHeikinBar3.TickFrequency = 40
        Me.maeHeikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(7, 457)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(126, 16)
        Me.Label156.TabIndex = 392
        Me.Label156.Text = "②の観測値の"
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(7, 417)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(126, 16)
        Me.Label157.TabIndex = 391
        Me.Label157.Text = "①の観測値の"
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(7, 177)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(126, 16)
        Me.Label158.TabIndex = 386
        Me.Label158.Text = "事前正規分布"
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(169, 577)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(12, 8)
        Me.Label159.TabIndex = 385
        Me.Label159.Text = "2"
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(169, 545)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(12, 8)
        Me.Label160.TabIndex = 384
        Me.Label160.Text = "1"
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(134, 484)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(12, 8)
        Me.Label161.TabIndex = 383
        Me.Label161.Text = "2"
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(133, 445)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(12, 8)
        Me.Label162.TabIndex = 382
        Me.Label162.Text = "1"
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.Location = New System.Drawing.Point(169, 569)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(12, 8)
        Me.Label163.TabIndex = 381
        Me.Label163.Text = "2"
        '
        'Label164
        '
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.Location = New System.Drawing.Point(10, 563)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(178, 28)
        Me.Label164.TabIndex = 378
        Me.Label164.Text = "②の観測値の偏差平方和S"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(232, 465)
        Me.Labelkansokuheikin2.Name = "Labelkansokuheikin2"
        Me.Labelkansokuheikin2.Size = New System.Drawing.Size(44, 16)
        Me.Labelkansokuheikin2.TabIndex = 377
        Me.Labelkansokuheikin2.Text = "0"
        Me.Labelkansokuheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar2
        '
        Me.kansokuheikinBar2.AutoSize = False
        Me.kansokuheikinBar2.LargeChange = 1
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(280, 457)
        Me.kansokuheikinBar2.Maximum = 1000
        Me.kansokuheikinBar2.Minimum = -1000
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(200, 45)
        Me.kansokuheikinBar2.TabIndex = 376
        Me.kansokuheikinBar2.TickFrequency = 40
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.Location = New System.Drawing.Point(119, 245)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(16, 8)
        Me.Label165.TabIndex = 374
        Me.Label165.Text = "02"
        '
        'NumericUpDown02
        '
        Me.NumericUpDown02.BackColor = System.Drawing.Color.White
        Me.NumericUpDown02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown02.Location = New System.Drawing.Point(137, 225)
        Me.NumericUpDown02.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.NumericUpDown02.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown02.Name = "NumericUpDown02"
        Me.NumericUpDown02.ReadOnly = True
        Me.NumericUpDown02.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown02.TabIndex = 373
        Me.NumericUpDown02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown02.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.Location = New System.Drawing.Point(7, 233)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(120, 16)
        Me.Label166.TabIndex = 372
        Me.Label166.Text = "②´の標本数ｎ"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(232, 425)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(44, 16)
        Me.Labelkansokuheikin.TabIndex = 369
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin2
        '
        Me.LabelmaeHeikin2.Location = New System.Drawing.Point(232, 225)
        Me.LabelmaeHeikin2.Name = "LabelmaeHeikin2"
        Me.LabelmaeHeikin2.Size = New System.Drawing.Size(44, 23)
        Me.LabelmaeHeikin2.TabIndex = 368
        Me.LabelmaeHeikin2.Text = "***"
        Me.LabelmaeHeikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(232, 185)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(44, 23)
        Me.LabelmaeHeikin.TabIndex = 367
        Me.LabelmaeHeikin.Text = "***"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.Location = New System.Drawing.Point(168, 537)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(12, 8)
        Me.Label167.TabIndex = 366
        Me.Label167.Text = "2"
        '
        'Label168
        '
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(119, 204)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(16, 8)
        Me.Label168.TabIndex = 365
        Me.Label168.Text = "01"
        '
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(280, 185)
        Me.maeHeikinBar.Maximum = 1000
        Me.maeHeikinBar.Minimum = -1000
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(200, 45)
        Me.maeHeikinBar.TabIndex = 364
        Me.maeHeikinBar.TickFrequency = 40
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(280, 425)
        Me.kansokuheikinBar.Maximum = 1000
        Me.kansokuheikinBar.Minimum = -1000
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(200, 45)
        Me.kansokuheikinBar.TabIndex = 363
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown01
        '
        Me.NumericUpDown01.BackColor = System.Drawing.Color.White
        Me.NumericUpDown01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown01.Location = New System.Drawing.Point(137, 185)
        Me.NumericUpDown01.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown01.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown01.Name = "NumericUpDown01"
        Me.NumericUpDown01.ReadOnly = True
        Me.NumericUpDown01.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown01.TabIndex = 362
        Me.NumericUpDown01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown01.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'maeHeikinBar2
        '
        Me.maeHeikinBar2.AutoSize = False
        Me.maeHeikinBar2.LargeChange = 1
        Me.maeHeikinBar2.Location = New System.Drawing.Point(280, 225)
        Me.maeHeikinBar2.Maximum = 1000
        Me.maeHeikinBar2.Minimum = -1000
        Me.maeHeikinBar2.Name = "maeHeikinBar2"
        Me.maeHeikinBar2.Size = New System.Drawing.Size(200, 45)
        Me.maeHeikinBar2.TabIndex = 359
        Me.maeHeikinBar2.TickFrequency = 40
        Me.maeHeikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.Location = New System.Drawing.Point(7, 193)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(120, 16)
        Me.Label169.TabIndex = 358
        Me.Label169.Text = "①´の標本数ｎ"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(7, 217)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(126, 16)
        Me.Label170.TabIndex = 388
        Me.Label170.Text = "事前正規分布　"
        '
        'Label171
        '
        Me.Label171.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.Location = New System.Drawing.Point(7, 433)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(132, 16)
        Me.Label171.TabIndex = 389
        Me.Label171.Text = "標本数ｎ"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label172
        '
        Me.Label172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.Location = New System.Drawing.Point(7, 473)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(132, 16)
        Me.Label172.TabIndex = 390
        Me.Label172.Text = "標本数ｎ"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label173
        '
        Me.Label173.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.Location = New System.Drawing.Point(10, 531)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(178, 28)
        Me.Label173.TabIndex = 357
        Me.Label173.Text = "①の観測値の偏差平方和S"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.Location = New System.Drawing.Point(681, 474)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(16, 8)
        Me.Label175.TabIndex = 448
        Me.Label175.Text = "1"
        '
        'Label176
        '
        Me.Label176.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.Location = New System.Drawing.Point(681, 506)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(16, 8)
        Me.Label176.TabIndex = 449
        Me.Label176.Text = "2"
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(681, 535)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(16, 8)
        Me.Label177.TabIndex = 451
        Me.Label177.Text = "3"
        '
        'Label178
        '
        Me.Label178.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.Location = New System.Drawing.Point(591, 525)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(96, 16)
        Me.Label178.TabIndex = 453
        Me.Label178.Text = "③´´の平均x"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label179
        '
        Me.Label179.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.Location = New System.Drawing.Point(591, 494)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(96, 16)
        Me.Label179.TabIndex = 452
        Me.Label179.Text = "②´´の平均x"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label180
        '
        Me.Label180.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.Location = New System.Drawing.Point(591, 460)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(96, 16)
        Me.Label180.TabIndex = 450
        Me.Label180.Text = "①´´の平均x"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(695, 528)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(44, 16)
        Me.Label182.TabIndex = 446
        Me.Label182.Text = "0"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hikakuBar3
        '
        Me.hikakuBar3.AutoSize = False
        Me.hikakuBar3.LargeChange = 1
        Me.hikakuBar3.Location = New System.Drawing.Point(743, 522)
        Me.hikakuBar3.Maximum = 1000
        Me.hikakuBar3.Minimum = -1000
        Me.hikakuBar3.Name = "hikakuBar3"
        Me.hikakuBar3.Size = New System.Drawing.Size(200, 45)
        Me.hikakuBar3.TabIndex = 445
        Me.hikakuBar3.TickFrequency = 40
        Me.hikakuBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(695, 496)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(44, 16)
        Me.Label189.TabIndex = 435
        Me.Label189.Text = "0"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hikakuBar2
        '
        Me.hikakuBar2.AutoSize = False
        Me.hikakuBar2.LargeChange = 1
        Me.hikakuBar2.Location = New System.Drawing.Point(743, 490)
        Me.hikakuBar2.Maximum = 1000
        Me.hikakuBar2.Minimum = -1000
        Me.hikakuBar2.Name = "hikakuBar2"
        Me.hikakuBar2.Size = New System.Drawing.Size(200, 45)
        Me.hikakuBar2.TabIndex = 434
        Me.hikakuBar2.TickFrequency = 40
        Me.hikakuBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(695, 464)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(44, 16)
        Me.Label190.TabIndex = 432
        Me.Label190.Text = "0"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hikakuBar
        '
        Me.hikakuBar.AutoSize = False
        Me.hikakuBar.LargeChange = 1
        Me.hikakuBar.Location = New System.Drawing.Point(743, 458)
        Me.hikakuBar.Maximum = 1000
        Me.hikakuBar.Minimum = -1000
        Me.hikakuBar.Name = "hikakuBar"
        Me.hikakuBar.Size = New System.Drawing.Size(200, 45)
        Me.hikakuBar.TabIndex = 431
        Me.hikakuBar.TickFrequency = 40
        Me.hikakuBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(39, 640)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(8, 16)
        Me.Label45.TabIndex = 580
        Me.Label45.Text = "["
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(519, 638)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 16)
        Me.Label52.TabIndex = 578
        Me.Label52.Text = "))　]／3"
        '
        'Labelgoheikin3
        '
        Me.Labelgoheikin3.Location = New System.Drawing.Point(475, 638)
        Me.Labelgoheikin3.Name = "Labelgoheikin3"
        Me.Labelgoheikin3.Size = New System.Drawing.Size(44, 16)
        Me.Labelgoheikin3.TabIndex = 576
        Me.Labelgoheikin3.Text = "Label"
        Me.Labelgoheikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(457, 638)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(24, 16)
        Me.Label193.TabIndex = 575
        Me.Label193.Text = "－("
        '
        'Labelheikin3
        '
        Me.Labelheikin3.Location = New System.Drawing.Point(419, 638)
        Me.Labelheikin3.Name = "Labelheikin3"
        Me.Labelheikin3.Size = New System.Drawing.Size(40, 16)
        Me.Labelheikin3.TabIndex = 574
        Me.Labelheikin3.Text = "‐100"
        Me.Labelheikin3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label195
        '
        Me.Label195.Location = New System.Drawing.Point(401, 638)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(24, 16)
        Me.Label195.TabIndex = 573
        Me.Label195.Text = "×("
        '
        'Labelsample3
        '
        Me.Labelsample3.Location = New System.Drawing.Point(383, 638)
        Me.Labelsample3.Name = "Labelsample3"
        Me.Labelsample3.Size = New System.Drawing.Size(18, 16)
        Me.Labelsample3.TabIndex = 572
        Me.Labelsample3.Text = "20"
        '
        'Labelgoheikin2
        '
        Me.Labelgoheikin2.Location = New System.Drawing.Point(315, 640)
        Me.Labelgoheikin2.Name = "Labelgoheikin2"
        Me.Labelgoheikin2.Size = New System.Drawing.Size(44, 16)
        Me.Labelgoheikin2.TabIndex = 568
        Me.Labelgoheikin2.Text = "Label"
        Me.Labelgoheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(291, 640)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(24, 16)
        Me.Label202.TabIndex = 567
        Me.Label202.Text = "－("
        '
        'Labelheikin2
        '
        Me.Labelheikin2.Location = New System.Drawing.Point(251, 640)
        Me.Labelheikin2.Name = "Labelheikin2"
        Me.Labelheikin2.Size = New System.Drawing.Size(40, 16)
        Me.Labelheikin2.TabIndex = 566
        Me.Labelheikin2.Text = "Label"
        Me.Labelheikin2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label205
        '
        Me.Label205.Location = New System.Drawing.Point(231, 640)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(24, 16)
        Me.Label205.TabIndex = 565
        Me.Label205.Text = "×("
        '
        'Labelsample2
        '
        Me.Labelsample2.Location = New System.Drawing.Point(215, 640)
        Me.Labelsample2.Name = "Labelsample2"
        Me.Labelsample2.Size = New System.Drawing.Size(18, 16)
        Me.Labelsample2.TabIndex = 564
        Me.Labelsample2.Text = "Label206"
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(183, 640)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(24, 16)
        Me.Label208.TabIndex = 562
        Me.Label208.Text = "))+"
        '
        'Labelgoheikin
        '
        Me.Labelgoheikin.Location = New System.Drawing.Point(139, 640)
        Me.Labelgoheikin.Name = "Labelgoheikin"
        Me.Labelgoheikin.Size = New System.Drawing.Size(44, 16)
        Me.Labelgoheikin.TabIndex = 560
        Me.Labelgoheikin.Text = "Label"
        Me.Labelgoheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label211
        '
        Me.Label211.Location = New System.Drawing.Point(121, 640)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(24, 16)
        Me.Label211.TabIndex = 559
        Me.Label211.Text = "－("
        '
        'Labelheikin
        '
        Me.Labelheikin.Location = New System.Drawing.Point(83, 640)
        Me.Labelheikin.Name = "Labelheikin"
        Me.Labelheikin.Size = New System.Drawing.Size(40, 16)
        Me.Labelheikin.TabIndex = 558
        Me.Labelheikin.Text = "‐100"
        Me.Labelheikin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelshakubo
        '
        Me.Labelshakubo.Location = New System.Drawing.Point(351, 664)
        Me.Labelshakubo.Name = "Labelshakubo"
        Me.Labelshakubo.Size = New System.Drawing.Size(96, 16)
        Me.Labelshakubo.TabIndex = 557
        Me.Labelshakubo.Text = "Label213"
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(61, 640)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(24, 16)
        Me.Label214.TabIndex = 556
        Me.Label214.Text = "×("
        '
        'Labelsample
        '
        Me.Labelsample.Location = New System.Drawing.Point(47, 640)
        Me.Labelsample.Name = "Labelsample"
        Me.Labelsample.Size = New System.Drawing.Size(18, 16)
        Me.Labelsample.TabIndex = 555
        Me.Labelsample.Text = "20"
        Me.Labelsample.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(327, 664)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(16, 16)
        Me.Label216.TabIndex = 554
        Me.Label216.Text = "/"
        '
        'shabunboLabel
        '
        Me.shabunboLabel.Location = New System.Drawing.Point(199, 664)
        Me.shabunboLabel.Name = "shabunboLabel"
        Me.shabunboLabel.Size = New System.Drawing.Size(120, 16)
        Me.shabunboLabel.TabIndex = 553
        Me.shabunboLabel.Text = "Label217"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(39, 656)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(520, 1)
        Me.Panel5.TabIndex = 552
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(166, 385)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 8)
        Me.Label33.TabIndex = 596
        Me.Label33.Text = "3"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(166, 377)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(12, 8)
        Me.Label54.TabIndex = 595
        Me.Label54.Text = "2"
        '
        'Labelmaeheihouwa3
        '
        Me.Labelmaeheihouwa3.Location = New System.Drawing.Point(180, 377)
        Me.Labelmaeheihouwa3.Name = "Labelmaeheihouwa3"
        Me.Labelmaeheihouwa3.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeheihouwa3.TabIndex = 594
        Me.Labelmaeheihouwa3.Text = "***"
        Me.Labelmaeheihouwa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar3
        '
        Me.maebunsanBar3.AutoSize = False
        Me.maebunsanBar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maebunsanBar3.LargeChange = 1
        Me.maebunsanBar3.Location = New System.Drawing.Point(222, 377)
        Me.maebunsanBar3.Maximum = 1000
        Me.maebunsanBar3.Minimum = 1
        Me.maebunsanBar3.Name = "maebunsanBar3"
        Me.maebunsanBar3.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar3.TabIndex = 593
        Me.maebunsanBar3.TickFrequency = 100
        Me.maebunsanBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar3.Value = 10
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 377)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(178, 30)
        Me.Label65.TabIndex = 592
        Me.Label65.Text = "③´の観測値の偏差平方和S"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(166, 353)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(12, 8)
        Me.Label69.TabIndex = 591
        Me.Label69.Text = "2"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(166, 321)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(12, 8)
        Me.Label78.TabIndex = 590
        Me.Label78.Text = "1"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(166, 345)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(12, 8)
        Me.Label79.TabIndex = 589
        Me.Label79.Text = "2"
        '
        'Labelmaeheihouwa2
        '
        Me.Labelmaeheihouwa2.Location = New System.Drawing.Point(180, 345)
        Me.Labelmaeheihouwa2.Name = "Labelmaeheihouwa2"
        Me.Labelmaeheihouwa2.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeheihouwa2.TabIndex = 588
        Me.Labelmaeheihouwa2.Text = "***"
        Me.Labelmaeheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar2
        '
        Me.maebunsanBar2.AutoSize = False
        Me.maebunsanBar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maebunsanBar2.LargeChange = 1
        Me.maebunsanBar2.Location = New System.Drawing.Point(222, 345)
        Me.maebunsanBar2.Maximum = 1000
        Me.maebunsanBar2.Minimum = 1
        Me.maebunsanBar2.Name = "maebunsanBar2"
        Me.maebunsanBar2.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar2.TabIndex = 587
        Me.maebunsanBar2.TickFrequency = 100
        Me.maebunsanBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar2.Value = 10
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.Location = New System.Drawing.Point(7, 345)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(177, 29)
        Me.Label218.TabIndex = 586
        Me.Label218.Text = "②´の観測値の偏差平方和S"
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.Location = New System.Drawing.Point(166, 313)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(12, 8)
        Me.Label219.TabIndex = 585
        Me.Label219.Text = "2"
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.Location = New System.Drawing.Point(7, 313)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(177, 32)
        Me.Label220.TabIndex = 584
        Me.Label220.Text = "①´の観測値の偏差平方和S"
        '
        'Labelmaeheihouwa
        '
        Me.Labelmaeheihouwa.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelmaeheihouwa.Location = New System.Drawing.Point(180, 313)
        Me.Labelmaeheihouwa.Name = "Labelmaeheihouwa"
        Me.Labelmaeheihouwa.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeheihouwa.TabIndex = 583
        Me.Labelmaeheihouwa.Text = "***"
        Me.Labelmaeheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar
        '
        Me.maebunsanBar.AutoSize = False
        Me.maebunsanBar.LargeChange = 1
        Me.maebunsanBar.Location = New System.Drawing.Point(222, 313)
        Me.maebunsanBar.Maximum = 1000
        Me.maebunsanBar.Minimum = 1
        Me.maebunsanBar.Name = "maebunsanBar"
        Me.maebunsanBar.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar.TabIndex = 582
        Me.maebunsanBar.TickFrequency = 100
        Me.maebunsanBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar.Value = 10
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(477, 440)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(540, 16)
        Me.Label5.TabIndex = 597
        Me.Label5.Text = "比較すべき確率変数ベクトル(①´´、②´´、③´´)の平均を入力"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(492, 594)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(434, 1)
        Me.Panel6.TabIndex = 598
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(616, 602)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 599
        Me.Label16.Text = "3×"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(640, 602)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 16)
        Me.Label17.TabIndex = 600
        Me.Label17.Text = "3×"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(724, 602)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 16)
        Me.Label28.TabIndex = 601
        Me.Label28.Text = "/"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(740, 602)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 16)
        Me.Label29.TabIndex = 602
        Me.Label29.Text = "3×"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(486, 566)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 16)
        Me.Label50.TabIndex = 603
        Me.Label50.Text = "∑"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(494, 557)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(8, 12)
        Me.Label51.TabIndex = 604
        Me.Label51.Text = "3"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(492, 582)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 12)
        Me.Label57.TabIndex = 605
        Me.Label57.Text = "j=1"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(524, 565)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(391, 20)
        Me.Label60.TabIndex = 606
        Me.Label60.Text = "標本数×(各観測値平均－平均値の周辺事後分布の平均ベクトルの各要素)"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(932, 559)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 12)
        Me.Label1.TabIndex = 607
        Me.Label1.Text = "2"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(567, 650)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 608
        Me.Label2.Text = "＝"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(460, 543)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(250, 16)
        Me.Label3.TabIndex = 609
        Me.Label3.Text = "グラフ曲線"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(359, 640)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 16)
        Me.Label24.TabIndex = 614
        Me.Label24.Text = "))+"
        '
        'fLabel
        '
        Me.fLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fLabel.Location = New System.Drawing.Point(591, 646)
        Me.fLabel.Name = "fLabel"
        Me.fLabel.Size = New System.Drawing.Size(80, 20)
        Me.fLabel.TabIndex = 615
        Me.fLabel.Text = "Label4"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(460, 588)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 616
        Me.Label4.Text = "F(p)="
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(679, 646)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 20)
        Me.Label6.TabIndex = 617
        Me.Label6.Text = "F(p)が"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(258, 683)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(757, 20)
        Me.Label8.TabIndex = 618
        Me.Label8.Text = "（グラフ画面下のつまみを調節して、F(p)が青い下線の数値より下の値を取る確信度を算出・評価し" & _
    "てください。)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(528, 629)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 12)
        Me.Label19.TabIndex = 619
        Me.Label19.Text = "2"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(367, 629)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 12)
        Me.Label20.TabIndex = 620
        Me.Label20.Text = "2"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(190, 629)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 12)
        Me.Label22.TabIndex = 621
        Me.Label22.Text = "2"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel7.Location = New System.Drawing.Point(591, 666)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(70, 2)
        Me.Panel7.TabIndex = 622
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(464, 82)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(8, 8)
        Me.Label84.TabIndex = 650
        Me.Label84.Text = "2"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(464, 90)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(8, 8)
        Me.Label83.TabIndex = 649
        Me.Label83.Text = "0"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(304, 82)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(8, 8)
        Me.Label82.TabIndex = 648
        Me.Label82.Text = "2"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(304, 90)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(8, 8)
        Me.Label73.TabIndex = 647
        Me.Label73.Text = "0"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(152, 130)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(8, 8)
        Me.Label72.TabIndex = 646
        Me.Label72.Text = "0"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(256, 122)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(8, 8)
        Me.Label71.TabIndex = 645
        Me.Label71.Text = "2"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(224, 122)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(8, 8)
        Me.Label63.TabIndex = 644
        Me.Label63.Text = "2"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(184, 122)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(8, 8)
        Me.Label62.TabIndex = 643
        Me.Label62.Text = "2"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(256, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 8)
        Me.Label10.TabIndex = 642
        Me.Label10.Text = "03"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(216, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 8)
        Me.Label11.TabIndex = 641
        Me.Label11.Text = "02"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(180, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 8)
        Me.Label12.TabIndex = 640
        Me.Label12.Text = "01"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(464, 104)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(8, 8)
        Me.Label143.TabIndex = 639
        Me.Label143.Text = "0"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(280, 104)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(8, 8)
        Me.Label144.TabIndex = 638
        Me.Label144.Text = "0"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(152, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 8)
        Me.Label13.TabIndex = 637
        Me.Label13.Text = "0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(296, 130)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(8, 8)
        Me.Label142.TabIndex = 636
        Me.Label142.Text = "0"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(208, 114)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 8)
        Me.Label14.TabIndex = 635
        Me.Label14.Text = "0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(330, 130)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(14, 8)
        Me.Label114.TabIndex = 634
        Me.Label114.Text = "01"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(360, 130)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(14, 8)
        Me.Label112.TabIndex = 633
        Me.Label112.Text = "02"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(386, 130)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 8)
        Me.Label18.TabIndex = 632
        Me.Label18.Text = "03"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(280, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 8)
        Me.Label27.TabIndex = 631
        Me.Label27.Text = "2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(144, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 8)
        Me.Label30.TabIndex = 630
        Me.Label30.Text = "03"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(400, 90)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 8)
        Me.Label32.TabIndex = 629
        Me.Label32.Text = "03"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(240, 90)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 8)
        Me.Label34.TabIndex = 628
        Me.Label34.Text = "02"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(336, 90)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 8)
        Me.Label35.TabIndex = 627
        Me.Label35.Text = "02"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(424, 74)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 8)
        Me.Label43.TabIndex = 626
        Me.Label43.Text = "01"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(152, 82)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(8, 8)
        Me.Label46.TabIndex = 624
        Me.Label46.Text = "2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(178, 90)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 8)
        Me.Label47.TabIndex = 623
        Me.Label47.Text = "01"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(136, 58)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(352, 108)
        Me.Label48.TabIndex = 625
        Me.Label48.Text = resources.GetString("Label48.Text")
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 110)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 22)
        Me.Button5.TabIndex = 651
        Me.Button5.Text = "初期表示"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(701, 12)
        Me.HScrollBar2.Maximum = 909
        Me.HScrollBar2.Minimum = -900
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar2.TabIndex = 653
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(500, 14)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(201, 16)
        Me.Label53.TabIndex = 652
        Me.Label53.Text = "平均の選択範囲をずらす"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(5, 650)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 16)
        Me.Label55.TabIndex = 654
        Me.Label55.Text = "F(p)="
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 88)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 22)
        Me.ButtonPO.TabIndex = 655
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(672, 520)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 6)
        Me.Label56.TabIndex = 656
        Me.Label56.Text = "―"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(671, 488)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 6)
        Me.Label58.TabIndex = 657
        Me.Label58.Text = "―"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(672, 456)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(16, 6)
        Me.Label59.TabIndex = 658
        Me.Label59.Text = "―"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(216, 420)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 6)
        Me.Label61.TabIndex = 659
        Me.Label61.Text = "―"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(216, 457)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(16, 6)
        Me.Label64.TabIndex = 660
        Me.Label64.Text = "―"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(216, 492)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 6)
        Me.Label66.TabIndex = 661
        Me.Label66.Text = "―"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(750, 290)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 662
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 132)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 663
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(511, 565)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 18)
        Me.Label67.TabIndex = 664
        Me.Label67.Text = "[ "
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(921, 564)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(12, 18)
        Me.Label68.TabIndex = 665
        Me.Label68.Text = "]"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTEIGI
        '
        Me.LabelTEIGI.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTEIGI.Location = New System.Drawing.Point(111, 157)
        Me.LabelTEIGI.Name = "LabelTEIGI"
        Me.LabelTEIGI.Size = New System.Drawing.Size(384, 26)
        Me.LabelTEIGI.TabIndex = 666
        Me.LabelTEIGI.Text = "Symbols: N*(μ*,σ*^2): normal distribution, μ* : mean, σ*^2 : variance, x* : mean" & _
    " of observed values " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelTEIGI.Visible = False
        '
        'PanelBar
        '
        Me.PanelBar.BackColor = System.Drawing.Color.Black
        Me.PanelBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBar.ForeColor = System.Drawing.Color.Black
        Me.PanelBar.Location = New System.Drawing.Point(112, 168)
        Me.PanelBar.Name = "PanelBar"
        Me.PanelBar.Size = New System.Drawing.Size(10, 1)
        Me.PanelBar.TabIndex = 667
        Me.PanelBar.Visible = False
        '
        'Form11
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1019, 701)
        Me.Controls.Add(Me.PanelBar)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.ChuiLabel)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.fLabel)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Labelmaeheihouwa3)
        Me.Controls.Add(Me.maebunsanBar3)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Labelmaeheihouwa2)
        Me.Controls.Add(Me.maebunsanBar2)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.Labelmaeheihouwa)
        Me.Controls.Add(Me.maebunsanBar)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Labelgoheikin3)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Labelheikin3)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Labelsample3)
        Me.Controls.Add(Me.Labelgoheikin2)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Labelheikin2)
        Me.Controls.Add(Me.Label205)
        Me.Controls.Add(Me.Labelsample2)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.Labelgoheikin)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Labelheikin)
        Me.Controls.Add(Me.Labelshakubo)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Labelsample)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.shabunboLabel)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.heihouwaBar3)
        Me.Controls.Add(Me.heihouwaBar2)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.Label179)
        Me.Controls.Add(Me.Label180)
        Me.Controls.Add(Me.Label182)
        Me.Controls.Add(Me.hikakuBar3)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.hikakuBar2)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.hikakuBar)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.LabelmaeHeikin3)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Labelkansokuheikin3)
        Me.Controls.Add(Me.kansokuheikinBar3)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Labelheihouwa3)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.NumericUpDown03)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.maeHeikinBar3)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Labelkansokuheikin2)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.NumericUpDown02)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.LabelmaeHeikin2)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.NumericUpDown01)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.LabelFchi)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Labelheihouwa2)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.LabelPost)
        Me.Controls.Add(Me.LabelHanbun)
        Me.Controls.Add(Me.LabelSaidai)
        Me.Controls.Add(Me.TrackBarJogen)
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
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Labelheihouwa)
        Me.Controls.Add(Me.yokoScaleBar)
        Me.Controls.Add(Me.heihouwaBar)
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
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.LabelTEIGI)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label158)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1035, 740)
        Me.Name = "Form11"
        Me.ShowInTaskbar = False
        Me.Text = "各々分散が未知で等しい3つの正規母集団からなる、2つのグループの平均値を比較する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hikakuBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hikakuBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hikakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region
End Class
