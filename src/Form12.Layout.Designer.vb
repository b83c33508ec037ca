Partial Class Form12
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
        Me.PanelJogen = New System.Windows.Forms.Panel()
        Me.heihouwaBar = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonVer = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.yokoScaleBar = New System.Windows.Forms.TrackBar()
        Me.Labelheihouwa = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.LabelSaidai = New System.Windows.Forms.Label()
        Me.LabelHanbun = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.LabelPost = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin = New System.Windows.Forms.Label()
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar()
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin3 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin3 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar3 = New System.Windows.Forms.TrackBar()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Labelheihouwa3 = New System.Windows.Forms.Label()
        Me.heihouwaBar3 = New System.Windows.Forms.TrackBar()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.NumericUpDown03 = New System.Windows.Forms.NumericUpDown()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.maeHeikinBar3 = New System.Windows.Forms.TrackBar()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Labelheihouwa2 = New System.Windows.Forms.Label()
        Me.heihouwaBar2 = New System.Windows.Forms.TrackBar()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin2 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar2 = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.NumericUpDown02 = New System.Windows.Forms.NumericUpDown()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin2 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.NumericUpDown01 = New System.Windows.Forms.NumericUpDown()
        Me.maeHeikinBar2 = New System.Windows.Forms.TrackBar()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Labelmaeheihouwa3 = New System.Windows.Forms.Label()
        Me.maebunsanBar3 = New System.Windows.Forms.TrackBar()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Labelmaeheihouwa2 = New System.Windows.Forms.Label()
        Me.maebunsanBar2 = New System.Windows.Forms.TrackBar()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Labelmaeheihouwa = New System.Windows.Forms.Label()
        Me.maebunsanBar = New System.Windows.Forms.TrackBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.LabelLelele2 = New System.Windows.Forms.Label()
        Me.LabelLelele1 = New System.Windows.Forms.Label()
        Me.LabelLelele3 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Labelbunsan3 = New System.Windows.Forms.Label()
        Me.Labelbunsan2 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Labelnyu1 = New System.Windows.Forms.Label()
        Me.Labelnyu2 = New System.Windows.Forms.Label()
        Me.Labelnyu3 = New System.Windows.Forms.Label()
        Me.Labelnyunyu = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Labelnyu13 = New System.Windows.Forms.Label()
        Me.Labelnyu12 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Labelnyu11 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Labelbunsan1 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.DLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelKie2 = New System.Windows.Forms.Label()
        Me.LabelKie1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LabelKie3 = New System.Windows.Forms.Label()
        Me.LabelKie4 = New System.Windows.Forms.Label()
        Me.LabelKie5 = New System.Windows.Forms.Label()
        Me.LabelKie6 = New System.Windows.Forms.Label()
        Me.LabelKie8 = New System.Windows.Forms.Label()
        Me.LabelKie7 = New System.Windows.Forms.Label()
        Me.LabelKie9 = New System.Windows.Forms.Label()
        Me.LabelKie10 = New System.Windows.Forms.Label()
        Me.LabelKie11 = New System.Windows.Forms.Label()
        Me.LabelKie12 = New System.Windows.Forms.Label()
        Me.LabelKie13 = New System.Windows.Forms.Label()
        Me.LabelKie14 = New System.Windows.Forms.Label()
        Me.LabelKie15 = New System.Windows.Forms.Label()
        Me.LabelKie16 = New System.Windows.Forms.Label()
        Me.LabelKie17 = New System.Windows.Forms.Label()
        Me.LabelKie18 = New System.Windows.Forms.Label()
        Me.LabelKie19 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.switch = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.LabelTEIGI = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.PanelBar = New System.Windows.Forms.Panel()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(500, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 1)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(500, 300)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 1)
        Me.Panel2.TabIndex = 12
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(500, 50)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 254)
        Me.Panel3.TabIndex = 13
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(1000, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 254)
        Me.Panel4.TabIndex = 14
        '
        'PanelJogen
        '
        Me.PanelJogen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelJogen.Location = New System.Drawing.Point(500, 50)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 24
        '
        'heihouwaBar
        '
        Me.heihouwaBar.AutoSize = False
        Me.heihouwaBar.LargeChange = 1
        Me.heihouwaBar.Location = New System.Drawing.Point(224, 563)
        Me.heihouwaBar.Maximum = 1000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar.TabIndex = 68
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 10
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(132, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(268, 24)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(140, 443)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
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
        Me.RadioButton2.Location = New System.Drawing.Point(112, 100)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 57
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(112, 36)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 56
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(132, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(352, 36)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "３つの正規母集団①②③についての事前情報が得られていない場合"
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
        Me.yokoScaleBar.Location = New System.Drawing.Point(764, 370)
        Me.yokoScaleBar.Maximum = 2
        Me.yokoScaleBar.Name = "yokoScaleBar"
        Me.yokoScaleBar.Size = New System.Drawing.Size(104, 45)
        Me.yokoScaleBar.TabIndex = 69
        Me.yokoScaleBar.Value = 1
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheihouwa.Location = New System.Drawing.Point(184, 563)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa.TabIndex = 73
        Me.Labelheihouwa.Text = "10"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Location = New System.Drawing.Point(502, 373)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(257, 16)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "グラフ横軸のスケールを変える"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(772, 402)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "1"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(812, 402)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(844, 402)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 140
        Me.Label39.Text = "10"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(498, 304)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 16)
        Me.Label44.TabIndex = 160
        Me.Label44.Text = "0"
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(592, 320)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 163
        Me.TrackBarJogen.TickFrequency = 5
        '
        'LabelSaidai
        '
        Me.LabelSaidai.Location = New System.Drawing.Point(960, 304)
        Me.LabelSaidai.Name = "LabelSaidai"
        Me.LabelSaidai.Size = New System.Drawing.Size(40, 16)
        Me.LabelSaidai.TabIndex = 164
        Me.LabelSaidai.Text = "1"
        Me.LabelSaidai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelHanbun
        '
        Me.LabelHanbun.Location = New System.Drawing.Point(730, 304)
        Me.LabelHanbun.Name = "LabelHanbun"
        Me.LabelHanbun.Size = New System.Drawing.Size(40, 16)
        Me.LabelHanbun.TabIndex = 165
        Me.LabelHanbun.Text = "0.5"
        Me.LabelHanbun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(771, 635)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(144, 18)
        Me.Label53.TabIndex = 216
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(723, 635)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(48, 18)
        Me.Label203.TabIndex = 215
        Me.Label203.Text = "0"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(709, 635)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(16, 18)
        Me.Label55.TabIndex = 214
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(695, 635)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(12, 18)
        Me.Label202.TabIndex = 213
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPost
        '
        Me.LabelPost.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPost.Location = New System.Drawing.Point(920, 635)
        Me.LabelPost.Name = "LabelPost"
        Me.LabelPost.Size = New System.Drawing.Size(48, 17)
        Me.LabelPost.TabIndex = 212
        Me.LabelPost.Text = "0.0000"
        Me.LabelPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(480, 600)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(538, 30)
        Me.Label58.TabIndex = 205
        Me.Label58.Text = "バートレットの近似値Ｄで事後分布の分散の等質性を評価する。"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(560, 328)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(32, 16)
        Me.LabelJogen.TabIndex = 219
        Me.LabelJogen.Text = "0"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(466, 328)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(94, 16)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "範囲上限"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(236, 443)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin.TabIndex = 242
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(236, 207)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin.TabIndex = 240
        Me.LabelmaeHeikin.Text = "***"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(272, 207)
        Me.maeHeikinBar.Maximum = 1000
        Me.maeHeikinBar.Minimum = -1000
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(200, 45)
        Me.maeHeikinBar.TabIndex = 236
        Me.maeHeikinBar.TickFrequency = 40
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(272, 443)
        Me.kansokuheikinBar.Maximum = 1000
        Me.kansokuheikinBar.Minimum = -1000
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(200, 45)
        Me.kansokuheikinBar.TabIndex = 230
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(222, 459)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 8)
        Me.Label93.TabIndex = 424
        Me.Label93.Text = "1"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(221, 493)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(16, 8)
        Me.Label91.TabIndex = 425
        Me.Label91.Text = "2"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(220, 532)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 8)
        Me.Label76.TabIndex = 427
        Me.Label76.Text = "3"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(180, 517)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 16)
        Me.Label33.TabIndex = 429
        Me.Label33.Text = "平均x"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(180, 480)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 16)
        Me.Label45.TabIndex = 428
        Me.Label45.Text = "平均x"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(180, 445)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(48, 16)
        Me.Label80.TabIndex = 426
        Me.Label80.Text = "平均x"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(227, 261)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 8)
        Me.Label66.TabIndex = 371
        Me.Label66.Text = "02"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(228, 222)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 8)
        Me.Label67.TabIndex = 387
        Me.Label67.Text = "01"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(177, 247)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(66, 16)
        Me.Label68.TabIndex = 423
        Me.Label68.Text = "平均μ"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(177, 207)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(66, 16)
        Me.Label69.TabIndex = 422
        Me.Label69.Text = "平均μ"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(227, 301)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 8)
        Me.Label99.TabIndex = 409
        Me.Label99.Text = "03"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(177, 287)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(66, 16)
        Me.Label70.TabIndex = 421
        Me.Label70.Text = "平均μ"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHeikin3
        '
        Me.LabelmaeHeikin3.Location = New System.Drawing.Point(236, 287)
        Me.LabelmaeHeikin3.Name = "LabelmaeHeikin3"
        Me.LabelmaeHeikin3.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin3.TabIndex = 408
        Me.LabelmaeHeikin3.Text = "***"
        Me.LabelmaeHeikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(7, 279)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(126, 16)
        Me.Label103.TabIndex = 410
        Me.Label103.Text = "事前正規分布　"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(7, 510)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(126, 16)
        Me.Label90.TabIndex = 407
        Me.Label90.Text = "③の観測値の"
        '
        'Labelkansokuheikin3
        '
        Me.Labelkansokuheikin3.Location = New System.Drawing.Point(236, 515)
        Me.Labelkansokuheikin3.Name = "Labelkansokuheikin3"
        Me.Labelkansokuheikin3.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin3.TabIndex = 406
        Me.Labelkansokuheikin3.Text = "0"
        Me.Labelkansokuheikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar3
        '
        Me.kansokuheikinBar3.AutoSize = False
        Me.kansokuheikinBar3.LargeChange = 1
        Me.kansokuheikinBar3.Location = New System.Drawing.Point(272, 515)
        Me.kansokuheikinBar3.Maximum = 1000
        Me.kansokuheikinBar3.Minimum = -1000
        Me.kansokuheikinBar3.Name = "kansokuheikinBar3"
        Me.kansokuheikinBar3.Size = New System.Drawing.Size(200, 45)
        Me.kansokuheikinBar3.TabIndex = 405
        Me.kansokuheikinBar3.TickFrequency = 40
        Me.kansokuheikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(161, 638)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 8)
        Me.Label85.TabIndex = 404
        Me.Label85.Text = "3"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(161, 630)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 8)
        Me.Label86.TabIndex = 403
        Me.Label86.Text = "2"
        '
        'Labelheihouwa3
        '
        Me.Labelheihouwa3.Location = New System.Drawing.Point(184, 631)
        Me.Labelheihouwa3.Name = "Labelheihouwa3"
        Me.Labelheihouwa3.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa3.TabIndex = 402
        Me.Labelheihouwa3.Text = "10"
        Me.Labelheihouwa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar3
        '
        Me.heihouwaBar3.AutoSize = False
        Me.heihouwaBar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar3.LargeChange = 1
        Me.heihouwaBar3.Location = New System.Drawing.Point(224, 627)
        Me.heihouwaBar3.Maximum = 1000
        Me.heihouwaBar3.Minimum = 1
        Me.heihouwaBar3.Name = "heihouwaBar3"
        Me.heihouwaBar3.Size = New System.Drawing.Size(230, 38)
        Me.heihouwaBar3.TabIndex = 401
        Me.heihouwaBar3.TickFrequency = 100
        Me.heihouwaBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar3.Value = 10
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(7, 626)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(178, 24)
        Me.Label88.TabIndex = 400
        Me.Label88.Text = "③の観測値の偏差平方和S"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(132, 539)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(12, 8)
        Me.Label75.TabIndex = 398
        Me.Label75.Text = "3"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown3.Location = New System.Drawing.Point(140, 515)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown3.TabIndex = 397
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(7, 526)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(132, 16)
        Me.Label79.TabIndex = 399
        Me.Label79.Text = "標本数ｎ "
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(125, 307)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 8)
        Me.Label77.TabIndex = 396
        Me.Label77.Text = "03"
        '
        'NumericUpDown03
        '
        Me.NumericUpDown03.BackColor = System.Drawing.Color.White
        Me.NumericUpDown03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown03.Location = New System.Drawing.Point(137, 287)
        Me.NumericUpDown03.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown03.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown03.Name = "NumericUpDown03"
        Me.NumericUpDown03.ReadOnly = True
        Me.NumericUpDown03.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown03.TabIndex = 395
        Me.NumericUpDown03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown03.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(7, 295)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(126, 16)
        Me.Label78.TabIndex = 394
        Me.Label78.Text = "③´の標本数ｎ "
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'maeHeikinBar3
        '
        Me.maeHeikinBar3.AutoSize = False
        Me.maeHeikinBar3.LargeChange = 1
        Me.maeHeikinBar3.Location = New System.Drawing.Point(272, 287)
        Me.maeHeikinBar3.Maximum = 1000
        Me.maeHeikinBar3.Minimum = -1000
        Me.maeHeikinBar3.Name = "maeHeikinBar3"
        Me.maeHeikinBar3.Size = New System.Drawing.Size(200, 45)
        Me.maeHeikinBar3.TabIndex = 393
        Me.maeHeikinBar3.TickFrequency = 40
        Me.maeHeikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(7, 475)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(126, 16)
        Me.Label81.TabIndex = 392
        Me.Label81.Text = "②の観測値の"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(7, 435)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(126, 16)
        Me.Label87.TabIndex = 391
        Me.Label87.Text = "①の観測値の"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(7, 199)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(126, 16)
        Me.Label89.TabIndex = 386
        Me.Label89.Text = "事前正規分布"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(161, 603)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 8)
        Me.Label92.TabIndex = 385
        Me.Label92.Text = "2"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(161, 571)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(16, 8)
        Me.Label94.TabIndex = 384
        Me.Label94.Text = "1"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(133, 501)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(12, 8)
        Me.Label95.TabIndex = 383
        Me.Label95.Text = "2"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(133, 466)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(12, 8)
        Me.Label96.TabIndex = 382
        Me.Label96.Text = "1"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(161, 595)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 8)
        Me.Label97.TabIndex = 381
        Me.Label97.Text = "2"
        '
        'Labelheihouwa2
        '
        Me.Labelheihouwa2.Location = New System.Drawing.Point(184, 597)
        Me.Labelheihouwa2.Name = "Labelheihouwa2"
        Me.Labelheihouwa2.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa2.TabIndex = 380
        Me.Labelheihouwa2.Text = "10"
        Me.Labelheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar2
        '
        Me.heihouwaBar2.AutoSize = False
        Me.heihouwaBar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar2.LargeChange = 1
        Me.heihouwaBar2.Location = New System.Drawing.Point(224, 595)
        Me.heihouwaBar2.Maximum = 1000
        Me.heihouwaBar2.Minimum = 1
        Me.heihouwaBar2.Name = "heihouwaBar2"
        Me.heihouwaBar2.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar2.TabIndex = 379
        Me.heihouwaBar2.TickFrequency = 100
        Me.heihouwaBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2.Value = 10
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(7, 592)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(178, 24)
        Me.Label98.TabIndex = 378
        Me.Label98.Text = "②の観測値の偏差平方和S"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(236, 483)
        Me.Labelkansokuheikin2.Name = "Labelkansokuheikin2"
        Me.Labelkansokuheikin2.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin2.TabIndex = 377
        Me.Labelkansokuheikin2.Text = "0"
        Me.Labelkansokuheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar2
        '
        Me.kansokuheikinBar2.AutoSize = False
        Me.kansokuheikinBar2.LargeChange = 1
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(272, 475)
        Me.kansokuheikinBar2.Maximum = 1000
        Me.kansokuheikinBar2.Minimum = -1000
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(200, 38)
        Me.kansokuheikinBar2.TabIndex = 376
        Me.kansokuheikinBar2.TickFrequency = 40
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(140, 479)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown2.TabIndex = 375
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(125, 270)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 8)
        Me.Label100.TabIndex = 374
        Me.Label100.Text = "02"
        '
        'NumericUpDown02
        '
        Me.NumericUpDown02.BackColor = System.Drawing.Color.White
        Me.NumericUpDown02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown02.Location = New System.Drawing.Point(137, 247)
        Me.NumericUpDown02.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown02.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown02.Name = "NumericUpDown02"
        Me.NumericUpDown02.ReadOnly = True
        Me.NumericUpDown02.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown02.TabIndex = 373
        Me.NumericUpDown02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown02.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(7, 255)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(126, 16)
        Me.Label101.TabIndex = 372
        Me.Label101.Text = "②´の標本数ｎ "
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelmaeHeikin2
        '
        Me.LabelmaeHeikin2.Location = New System.Drawing.Point(236, 247)
        Me.LabelmaeHeikin2.Name = "LabelmaeHeikin2"
        Me.LabelmaeHeikin2.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin2.TabIndex = 368
        Me.LabelmaeHeikin2.Text = "***"
        Me.LabelmaeHeikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(161, 563)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 8)
        Me.Label105.TabIndex = 366
        Me.Label105.Text = "2"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(124, 228)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 8)
        Me.Label106.TabIndex = 365
        Me.Label106.Text = "01"
        '
        'NumericUpDown01
        '
        Me.NumericUpDown01.BackColor = System.Drawing.Color.White
        Me.NumericUpDown01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown01.Location = New System.Drawing.Point(137, 207)
        Me.NumericUpDown01.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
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
        Me.maeHeikinBar2.Location = New System.Drawing.Point(272, 247)
        Me.maeHeikinBar2.Maximum = 1000
        Me.maeHeikinBar2.Minimum = -1000
        Me.maeHeikinBar2.Name = "maeHeikinBar2"
        Me.maeHeikinBar2.Size = New System.Drawing.Size(200, 45)
        Me.maeHeikinBar2.TabIndex = 359
        Me.maeHeikinBar2.TickFrequency = 40
        Me.maeHeikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(7, 215)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(126, 16)
        Me.Label107.TabIndex = 358
        Me.Label107.Text = "①´の標本数ｎ "
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(7, 239)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(126, 16)
        Me.Label108.TabIndex = 388
        Me.Label108.Text = "事前正規分布　"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(7, 451)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(132, 16)
        Me.Label109.TabIndex = 389
        Me.Label109.Text = "標本数ｎ "
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(7, 491)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(132, 16)
        Me.Label110.TabIndex = 390
        Me.Label110.Text = "標本数ｎ "
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(7, 560)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(178, 24)
        Me.Label111.TabIndex = 357
        Me.Label111.Text = "①の観測値の偏差平方和S"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(155, 407)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 8)
        Me.Label19.TabIndex = 444
        Me.Label19.Text = "03"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(156, 399)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(8, 8)
        Me.Label43.TabIndex = 443
        Me.Label43.Text = "2"
        '
        'Labelmaeheihouwa3
        '
        Me.Labelmaeheihouwa3.Location = New System.Drawing.Point(184, 399)
        Me.Labelmaeheihouwa3.Name = "Labelmaeheihouwa3"
        Me.Labelmaeheihouwa3.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeheihouwa3.TabIndex = 442
        Me.Labelmaeheihouwa3.Text = "***"
        Me.Labelmaeheihouwa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar3
        '
        Me.maebunsanBar3.AutoSize = False
        Me.maebunsanBar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maebunsanBar3.LargeChange = 1
        Me.maebunsanBar3.Location = New System.Drawing.Point(224, 399)
        Me.maebunsanBar3.Maximum = 1000
        Me.maebunsanBar3.Minimum = 1
        Me.maebunsanBar3.Name = "maebunsanBar3"
        Me.maebunsanBar3.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar3.TabIndex = 441
        Me.maebunsanBar3.TickFrequency = 100
        Me.maebunsanBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar3.Value = 10
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(7, 396)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(178, 22)
        Me.Label50.TabIndex = 440
        Me.Label50.Text = "③´の観測値の偏差平方和S"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(155, 375)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(18, 8)
        Me.Label56.TabIndex = 439
        Me.Label56.Text = "02"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(156, 343)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(18, 8)
        Me.Label60.TabIndex = 438
        Me.Label60.Text = "01"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(155, 367)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(8, 8)
        Me.Label61.TabIndex = 437
        Me.Label61.Text = "2"
        '
        'Labelmaeheihouwa2
        '
        Me.Labelmaeheihouwa2.Location = New System.Drawing.Point(184, 367)
        Me.Labelmaeheihouwa2.Name = "Labelmaeheihouwa2"
        Me.Labelmaeheihouwa2.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeheihouwa2.TabIndex = 436
        Me.Labelmaeheihouwa2.Text = "***"
        Me.Labelmaeheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar2
        '
        Me.maebunsanBar2.AutoSize = False
        Me.maebunsanBar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maebunsanBar2.LargeChange = 1
        Me.maebunsanBar2.Location = New System.Drawing.Point(224, 367)
        Me.maebunsanBar2.Maximum = 1000
        Me.maebunsanBar2.Minimum = 1
        Me.maebunsanBar2.Name = "maebunsanBar2"
        Me.maebunsanBar2.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar2.TabIndex = 435
        Me.maebunsanBar2.TickFrequency = 100
        Me.maebunsanBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar2.Value = 10
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(7, 365)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(178, 22)
        Me.Label64.TabIndex = 434
        Me.Label64.Text = "②´の観測値の偏差平方和S"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(156, 335)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(8, 8)
        Me.Label65.TabIndex = 433
        Me.Label65.Text = "2"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(7, 331)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(178, 22)
        Me.Label74.TabIndex = 432
        Me.Label74.Text = "①´の観測値の偏差平方和S"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labelmaeheihouwa
        '
        Me.Labelmaeheihouwa.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelmaeheihouwa.Location = New System.Drawing.Point(184, 335)
        Me.Labelmaeheihouwa.Name = "Labelmaeheihouwa"
        Me.Labelmaeheihouwa.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeheihouwa.TabIndex = 431
        Me.Labelmaeheihouwa.Text = "***"
        Me.Labelmaeheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar
        '
        Me.maebunsanBar.AutoSize = False
        Me.maebunsanBar.LargeChange = 1
        Me.maebunsanBar.Location = New System.Drawing.Point(224, 335)
        Me.maebunsanBar.Maximum = 1000
        Me.maebunsanBar.Minimum = 1
        Me.maebunsanBar.Name = "maebunsanBar"
        Me.maebunsanBar.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar.TabIndex = 430
        Me.maebunsanBar.TickFrequency = 100
        Me.maebunsanBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar.Value = 10
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(578, 457)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.TabIndex = 634
        Me.Label10.Text = "D="
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(640, 430)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 18)
        Me.Label12.TabIndex = 632
        Me.Label12.Text = "ν  Lｎ（ 　 　  ）－Ln"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(621, 446)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 12)
        Me.Label57.TabIndex = 631
        Me.Label57.Text = "j=1"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(617, 430)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 16)
        Me.Label13.TabIndex = 630
        Me.Label13.Text = "∑"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(728, 478)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(132, 16)
        Me.Label27.TabIndex = 627
        Me.Label27.Text = "（　　　1/ν　－1/ν　　）"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(648, 478)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 16)
        Me.Label47.TabIndex = 626
        Me.Label47.Text = "1＋1/(3(3-1))"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(597, 463)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(285, 1)
        Me.Panel6.TabIndex = 625
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(884, 454)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(120, 16)
        Me.Label54.TabIndex = 622
        Me.Label54.Text = "～自由度2のχ　分布"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(625, 418)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(8, 12)
        Me.Label51.TabIndex = 635
        Me.Label51.Text = "３"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(605, 434)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(12, 8)
        Me.Label52.TabIndex = 636
        Me.Label52.Text = "－"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(788, 430)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 16)
        Me.Label71.TabIndex = 638
        Me.Label71.Text = "∑"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(792, 418)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(8, 12)
        Me.Label72.TabIndex = 639
        Me.Label72.Text = "３"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(792, 446)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(20, 12)
        Me.Label73.TabIndex = 640
        Me.Label73.Text = "j=1"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(685, 438)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(26, 1)
        Me.Panel7.TabIndex = 642
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(685, 422)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(48, 12)
        Me.Label82.TabIndex = 643
        Me.Label82.Text = "λ"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(687, 446)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 8)
        Me.Label83.TabIndex = 644
        Me.Label83.Text = "ν"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(810, 433)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(12, 12)
        Me.Label84.TabIndex = 645
        Me.Label84.Text = "λ"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(744, 494)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 12)
        Me.Label112.TabIndex = 648
        Me.Label112.Text = "j=1"
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(832, 486)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 12)
        Me.Label104.TabIndex = 647
        Me.Label104.Text = "1・"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(650, 445)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(12, 12)
        Me.Label113.TabIndex = 649
        Me.Label113.Text = "1ｊ"
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(698, 426)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(12, 12)
        Me.Label115.TabIndex = 651
        Me.Label115.Text = "1ｊ"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(822, 437)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(12, 12)
        Me.Label116.TabIndex = 652
        Me.Label116.Text = "1ｊ"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(700, 450)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(16, 12)
        Me.Label118.TabIndex = 654
        Me.Label118.Text = "1ｊ"
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(740, 478)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(16, 16)
        Me.Label120.TabIndex = 656
        Me.Label120.Text = "∑"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(744, 466)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 12)
        Me.Label18.TabIndex = 657
        Me.Label18.Text = "３"
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(784, 486)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(12, 12)
        Me.Label123.TabIndex = 662
        Me.Label123.Text = "1ｊ"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(964, 450)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 12)
        Me.Label14.TabIndex = 663
        Me.Label14.Text = "2"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label62.Location = New System.Drawing.Point(572, 536)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(32, 16)
        Me.Label62.TabIndex = 664
        Me.Label62.Text = "λ　="
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label121.Location = New System.Drawing.Point(712, 508)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(124, 16)
        Me.Label121.TabIndex = 665
        Me.Label121.Text = "ν　=ν　＋ν　＋ν"
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label122.Location = New System.Drawing.Point(572, 508)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(32, 16)
        Me.Label122.TabIndex = 666
        Me.Label122.Text = "ν　="
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(584, 516)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(12, 12)
        Me.Label125.TabIndex = 668
        Me.Label125.Text = "1ｊ"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(584, 544)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(12, 12)
        Me.Label126.TabIndex = 669
        Me.Label126.Text = "1ｊ"
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(724, 516)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(16, 12)
        Me.Label124.TabIndex = 670
        Me.Label124.Text = "1・"
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(604, 508)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(12, 16)
        Me.Label127.TabIndex = 671
        Me.Label127.Text = "ｎ"
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(604, 536)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(24, 16)
        Me.Label129.TabIndex = 673
        Me.Label129.Text = "Ｓ"
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(478, 564)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(540, 32)
        Me.Label133.TabIndex = 703
        Me.Label133.Text = "（グラフ画面下のつまみを調節して、Ｄが青い下線の数値より下の値を取る確信度を算出・" &
    "評価してください。)"
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(252, 668)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(22, 16)
        Me.Label131.TabIndex = 738
        Me.Label131.Text = "－("
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(672, 668)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(22, 16)
        Me.Label132.TabIndex = 737
        Me.Label132.Text = ")＋"
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(880, 668)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(12, 16)
        Me.Label134.TabIndex = 736
        Me.Label134.Text = "))"
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(712, 668)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(34, 16)
        Me.Label135.TabIndex = 735
        Me.Label135.Text = "×(Ln"
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(504, 668)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(34, 16)
        Me.Label136.TabIndex = 734
        Me.Label136.Text = "×(Ln"
        '
        'LabelLelele2
        '
        Me.LabelLelele2.Location = New System.Drawing.Point(620, 668)
        Me.LabelLelele2.Name = "LabelLelele2"
        Me.LabelLelele2.Size = New System.Drawing.Size(50, 16)
        Me.LabelLelele2.TabIndex = 733
        Me.LabelLelele2.Text = "35000.99"
        Me.LabelLelele2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelLelele1
        '
        Me.LabelLelele1.Location = New System.Drawing.Point(408, 668)
        Me.LabelLelele1.Name = "LabelLelele1"
        Me.LabelLelele1.Size = New System.Drawing.Size(50, 16)
        Me.LabelLelele1.TabIndex = 732
        Me.LabelLelele1.Text = "35000.99"
        Me.LabelLelele1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelLelele3
        '
        Me.LabelLelele3.Location = New System.Drawing.Point(828, 668)
        Me.LabelLelele3.Name = "LabelLelele3"
        Me.LabelLelele3.Size = New System.Drawing.Size(50, 16)
        Me.LabelLelele3.TabIndex = 731
        Me.LabelLelele3.Text = "35000.99"
        Me.LabelLelele3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(588, 668)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(32, 16)
        Me.Label140.TabIndex = 730
        Me.Label140.Text = "－Ｌｎ"
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(796, 668)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(32, 16)
        Me.Label141.TabIndex = 729
        Me.Label141.Text = "－Ｌｎ"
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(376, 668)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(32, 16)
        Me.Label142.TabIndex = 728
        Me.Label142.Text = "－Ｌｎ"
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(464, 668)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(22, 16)
        Me.Label143.TabIndex = 727
        Me.Label143.Text = ")＋"
        '
        'Labelbunsan3
        '
        Me.Labelbunsan3.Location = New System.Drawing.Point(748, 668)
        Me.Labelbunsan3.Name = "Labelbunsan3"
        Me.Labelbunsan3.Size = New System.Drawing.Size(50, 16)
        Me.Labelbunsan3.TabIndex = 726
        Me.Labelbunsan3.Text = "35000.99"
        Me.Labelbunsan3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelbunsan2
        '
        Me.Labelbunsan2.Location = New System.Drawing.Point(540, 668)
        Me.Labelbunsan2.Name = "Labelbunsan2"
        Me.Labelbunsan2.Size = New System.Drawing.Size(50, 16)
        Me.Labelbunsan2.TabIndex = 725
        Me.Labelbunsan2.Text = "35000.99"
        Me.Labelbunsan2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(292, 668)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(34, 16)
        Me.Label146.TabIndex = 724
        Me.Label146.Text = "×(Ln"
        '
        'Labelnyu1
        '
        Me.Labelnyu1.Location = New System.Drawing.Point(272, 668)
        Me.Labelnyu1.Name = "Labelnyu1"
        Me.Labelnyu1.Size = New System.Drawing.Size(18, 16)
        Me.Labelnyu1.TabIndex = 723
        Me.Labelnyu1.Text = "60"
        '
        'Labelnyu2
        '
        Me.Labelnyu2.Location = New System.Drawing.Point(488, 668)
        Me.Labelnyu2.Name = "Labelnyu2"
        Me.Labelnyu2.Size = New System.Drawing.Size(18, 16)
        Me.Labelnyu2.TabIndex = 722
        Me.Labelnyu2.Text = "60"
        '
        'Labelnyu3
        '
        Me.Labelnyu3.Location = New System.Drawing.Point(692, 668)
        Me.Labelnyu3.Name = "Labelnyu3"
        Me.Labelnyu3.Size = New System.Drawing.Size(20, 16)
        Me.Labelnyu3.TabIndex = 721
        Me.Labelnyu3.Text = "60"
        '
        'Labelnyunyu
        '
        Me.Labelnyunyu.Location = New System.Drawing.Point(708, 688)
        Me.Labelnyunyu.Name = "Labelnyunyu"
        Me.Labelnyunyu.Size = New System.Drawing.Size(20, 16)
        Me.Labelnyunyu.TabIndex = 720
        Me.Labelnyunyu.Text = "60"
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(684, 688)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(20, 16)
        Me.Label151.TabIndex = 719
        Me.Label151.Text = "1/"
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(668, 688)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(16, 16)
        Me.Label152.TabIndex = 718
        Me.Label152.Text = "－"
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(596, 688)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 16)
        Me.Label153.TabIndex = 717
        Me.Label153.Text = "＋"
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(532, 688)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(16, 16)
        Me.Label154.TabIndex = 716
        Me.Label154.Text = "＋"
        '
        'Labelnyu13
        '
        Me.Labelnyu13.Location = New System.Drawing.Point(644, 688)
        Me.Labelnyu13.Name = "Labelnyu13"
        Me.Labelnyu13.Size = New System.Drawing.Size(20, 16)
        Me.Labelnyu13.TabIndex = 715
        Me.Labelnyu13.Text = "60"
        '
        'Labelnyu12
        '
        Me.Labelnyu12.Location = New System.Drawing.Point(572, 688)
        Me.Labelnyu12.Name = "Labelnyu12"
        Me.Labelnyu12.Size = New System.Drawing.Size(20, 16)
        Me.Labelnyu12.TabIndex = 714
        Me.Labelnyu12.Text = "60"
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(548, 688)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(20, 16)
        Me.Label157.TabIndex = 713
        Me.Label157.Text = "1/"
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(620, 688)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(20, 16)
        Me.Label158.TabIndex = 712
        Me.Label158.Text = "1/"
        '
        'Labelnyu11
        '
        Me.Labelnyu11.Location = New System.Drawing.Point(508, 688)
        Me.Labelnyu11.Name = "Labelnyu11"
        Me.Labelnyu11.Size = New System.Drawing.Size(20, 16)
        Me.Labelnyu11.TabIndex = 711
        Me.Labelnyu11.Text = "60"
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(732, 688)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(16, 16)
        Me.Label160.TabIndex = 710
        Me.Label160.Text = ")"
        '
        'Labelbunsan1
        '
        Me.Labelbunsan1.Location = New System.Drawing.Point(324, 668)
        Me.Labelbunsan1.Name = "Labelbunsan1"
        Me.Labelbunsan1.Size = New System.Drawing.Size(50, 16)
        Me.Labelbunsan1.TabIndex = 709
        Me.Labelbunsan1.Text = "35000.99"
        Me.Labelbunsan1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(484, 688)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(20, 16)
        Me.Label162.TabIndex = 708
        Me.Label162.Text = "1/"
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(388, 688)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(96, 16)
        Me.Label163.TabIndex = 707
        Me.Label163.Text = "1＋1/(3(3-1))×("
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(220, 676)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(28, 16)
        Me.Label164.TabIndex = 706
        Me.Label164.Text = "D  ="
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(252, 684)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(638, 1)
        Me.Panel8.TabIndex = 705
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(484, 457)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(90, 16)
        Me.Label130.TabIndex = 739
        Me.Label130.Text = "グラフ曲線"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel9.Location = New System.Drawing.Point(920, 692)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(60, 2)
        Me.Panel9.TabIndex = 742
        '
        'DLabel
        '
        Me.DLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DLabel.Location = New System.Drawing.Point(920, 672)
        Me.DLabel.Name = "DLabel"
        Me.DLabel.Size = New System.Drawing.Size(64, 20)
        Me.DLabel.TabIndex = 741
        Me.DLabel.Text = "Label4"
        Me.DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(896, 676)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 16)
        Me.Label16.TabIndex = 740
        Me.Label16.Text = "＝"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(624, 508)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 16)
        Me.Label1.TabIndex = 743
        Me.Label1.Text = "－1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(616, 516)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 12)
        Me.Label2.TabIndex = 744
        Me.Label2.Text = "ｊ"
        '
        'LabelKie2
        '
        Me.LabelKie2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie2.Location = New System.Drawing.Point(674, 516)
        Me.LabelKie2.Name = "LabelKie2"
        Me.LabelKie2.Size = New System.Drawing.Size(18, 12)
        Me.LabelKie2.TabIndex = 745
        Me.LabelKie2.Text = "0 ｊ"
        Me.LabelKie2.Visible = False
        '
        'LabelKie1
        '
        Me.LabelKie1.Location = New System.Drawing.Point(652, 508)
        Me.LabelKie1.Name = "LabelKie1"
        Me.LabelKie1.Size = New System.Drawing.Size(26, 16)
        Me.LabelKie1.TabIndex = 746
        Me.LabelKie1.Text = "＋ｎ"
        Me.LabelKie1.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(784, 516)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 12)
        Me.Label5.TabIndex = 747
        Me.Label5.Text = "12"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(752, 516)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 12)
        Me.Label6.TabIndex = 748
        Me.Label6.Text = "11"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(816, 516)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 12)
        Me.Label7.TabIndex = 749
        Me.Label7.Text = "13"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(228, 684)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(12, 12)
        Me.Label17.TabIndex = 750
        Me.Label17.Text = "0"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(616, 532)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 8)
        Me.Label20.TabIndex = 751
        Me.Label20.Text = "2"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(616, 544)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(8, 12)
        Me.Label21.TabIndex = 752
        Me.Label21.Text = "ｊ"
        '
        'LabelKie3
        '
        Me.LabelKie3.Location = New System.Drawing.Point(628, 536)
        Me.LabelKie3.Name = "LabelKie3"
        Me.LabelKie3.Size = New System.Drawing.Size(26, 16)
        Me.LabelKie3.TabIndex = 753
        Me.LabelKie3.Text = "＋Ｓ"
        Me.LabelKie3.Visible = False
        '
        'LabelKie4
        '
        Me.LabelKie4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie4.Location = New System.Drawing.Point(656, 532)
        Me.LabelKie4.Name = "LabelKie4"
        Me.LabelKie4.Size = New System.Drawing.Size(8, 8)
        Me.LabelKie4.TabIndex = 754
        Me.LabelKie4.Text = "2"
        '
        'LabelKie5
        '
        Me.LabelKie5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie5.Location = New System.Drawing.Point(656, 544)
        Me.LabelKie5.Name = "LabelKie5"
        Me.LabelKie5.Size = New System.Drawing.Size(16, 12)
        Me.LabelKie5.TabIndex = 755
        Me.LabelKie5.Text = "0 ｊ"
        Me.LabelKie5.Visible = False
        '
        'LabelKie6
        '
        Me.LabelKie6.Location = New System.Drawing.Point(672, 536)
        Me.LabelKie6.Name = "LabelKie6"
        Me.LabelKie6.Size = New System.Drawing.Size(34, 16)
        Me.LabelKie6.TabIndex = 756
        Me.LabelKie6.Text = "＋(（ｎ"
        '
        'LabelKie8
        '
        Me.LabelKie8.Location = New System.Drawing.Point(728, 536)
        Me.LabelKie8.Name = "LabelKie8"
        Me.LabelKie8.Size = New System.Drawing.Size(12, 16)
        Me.LabelKie8.TabIndex = 758
        Me.LabelKie8.Text = "ｎ"
        Me.LabelKie8.Visible = False
        '
        'LabelKie7
        '
        Me.LabelKie7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie7.Location = New System.Drawing.Point(708, 544)
        Me.LabelKie7.Name = "LabelKie7"
        Me.LabelKie7.Size = New System.Drawing.Size(16, 12)
        Me.LabelKie7.TabIndex = 759
        Me.LabelKie7.Text = "0 ｊ"
        '
        'LabelKie9
        '
        Me.LabelKie9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie9.Location = New System.Drawing.Point(740, 544)
        Me.LabelKie9.Name = "LabelKie9"
        Me.LabelKie9.Size = New System.Drawing.Size(8, 12)
        Me.LabelKie9.TabIndex = 760
        Me.LabelKie9.Text = "ｊ"
        Me.LabelKie9.Visible = False
        '
        'LabelKie10
        '
        Me.LabelKie10.Location = New System.Drawing.Point(748, 536)
        Me.LabelKie10.Name = "LabelKie10"
        Me.LabelKie10.Size = New System.Drawing.Size(28, 16)
        Me.LabelKie10.TabIndex = 761
        Me.LabelKie10.Text = ")/（ｎ"
        Me.LabelKie10.Visible = False
        '
        'LabelKie11
        '
        Me.LabelKie11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie11.Location = New System.Drawing.Point(776, 544)
        Me.LabelKie11.Name = "LabelKie11"
        Me.LabelKie11.Size = New System.Drawing.Size(16, 12)
        Me.LabelKie11.TabIndex = 762
        Me.LabelKie11.Text = "0 ｊ"
        Me.LabelKie11.Visible = False
        '
        'LabelKie12
        '
        Me.LabelKie12.Location = New System.Drawing.Point(792, 536)
        Me.LabelKie12.Name = "LabelKie12"
        Me.LabelKie12.Size = New System.Drawing.Size(26, 16)
        Me.LabelKie12.TabIndex = 763
        Me.LabelKie12.Text = "＋ｎ"
        Me.LabelKie12.Visible = False
        '
        'LabelKie13
        '
        Me.LabelKie13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie13.Location = New System.Drawing.Point(820, 544)
        Me.LabelKie13.Name = "LabelKie13"
        Me.LabelKie13.Size = New System.Drawing.Size(8, 12)
        Me.LabelKie13.TabIndex = 764
        Me.LabelKie13.Text = "ｊ"
        Me.LabelKie13.Visible = False
        '
        'LabelKie14
        '
        Me.LabelKie14.Location = New System.Drawing.Point(828, 536)
        Me.LabelKie14.Name = "LabelKie14"
        Me.LabelKie14.Size = New System.Drawing.Size(40, 16)
        Me.LabelKie14.TabIndex = 765
        Me.LabelKie14.Text = "))×(μ"
        Me.LabelKie14.Visible = False
        '
        'LabelKie15
        '
        Me.LabelKie15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie15.Location = New System.Drawing.Point(868, 544)
        Me.LabelKie15.Name = "LabelKie15"
        Me.LabelKie15.Size = New System.Drawing.Size(16, 12)
        Me.LabelKie15.TabIndex = 766
        Me.LabelKie15.Text = "0 ｊ"
        Me.LabelKie15.Visible = False
        '
        'LabelKie16
        '
        Me.LabelKie16.Location = New System.Drawing.Point(884, 536)
        Me.LabelKie16.Name = "LabelKie16"
        Me.LabelKie16.Size = New System.Drawing.Size(24, 16)
        Me.LabelKie16.TabIndex = 767
        Me.LabelKie16.Text = "－ｘ"
        Me.LabelKie16.Visible = False
        '
        'LabelKie17
        '
        Me.LabelKie17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie17.Location = New System.Drawing.Point(908, 544)
        Me.LabelKie17.Name = "LabelKie17"
        Me.LabelKie17.Size = New System.Drawing.Size(14, 12)
        Me.LabelKie17.TabIndex = 768
        Me.LabelKie17.Text = "ｊ"
        Me.LabelKie17.Visible = False
        '
        'LabelKie18
        '
        Me.LabelKie18.Location = New System.Drawing.Point(924, 536)
        Me.LabelKie18.Name = "LabelKie18"
        Me.LabelKie18.Size = New System.Drawing.Size(8, 16)
        Me.LabelKie18.TabIndex = 769
        Me.LabelKie18.Text = ")"
        Me.LabelKie18.Visible = False
        '
        'LabelKie19
        '
        Me.LabelKie19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKie19.Location = New System.Drawing.Point(932, 528)
        Me.LabelKie19.Name = "LabelKie19"
        Me.LabelKie19.Size = New System.Drawing.Size(8, 12)
        Me.LabelKie19.TabIndex = 770
        Me.LabelKie19.Text = "2"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(498, 401)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(253, 16)
        Me.Label128.TabIndex = 771
        Me.Label128.Text = "(バートレットの近似)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(460, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 8)
        Me.Label3.TabIndex = 799
        Me.Label3.Text = "2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(460, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 8)
        Me.Label4.TabIndex = 798
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(300, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 8)
        Me.Label9.TabIndex = 797
        Me.Label9.Text = "2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(300, 108)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 8)
        Me.Label22.TabIndex = 796
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(180, 140)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(8, 8)
        Me.Label26.TabIndex = 792
        Me.Label26.Text = "2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(456, 119)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 12)
        Me.Label31.TabIndex = 788
        Me.Label31.Text = "0 ｊ"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(276, 122)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(8, 8)
        Me.Label144.TabIndex = 787
        Me.Label144.Text = "0"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(148, 108)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(8, 8)
        Me.Label32.TabIndex = 786
        Me.Label32.Text = "0"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(276, 115)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(8, 8)
        Me.Label46.TabIndex = 780
        Me.Label46.Text = "2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(140, 119)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(14, 8)
        Me.Label48.TabIndex = 779
        Me.Label48.Text = "03"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(396, 108)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(14, 8)
        Me.Label59.TabIndex = 778
        Me.Label59.Text = "03"
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(236, 108)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(16, 8)
        Me.Label137.TabIndex = 777
        Me.Label137.Text = "02"
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(332, 108)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(16, 8)
        Me.Label138.TabIndex = 776
        Me.Label138.Text = "02"
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(420, 92)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(16, 8)
        Me.Label139.TabIndex = 775
        Me.Label139.Text = "01"
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.Location = New System.Drawing.Point(148, 100)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(8, 8)
        Me.Label145.TabIndex = 773
        Me.Label145.Text = "2"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(176, 108)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(16, 8)
        Me.Label147.TabIndex = 772
        Me.Label147.Text = "01"
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(132, 76)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(352, 88)
        Me.Label148.TabIndex = 774
        Me.Label148.Text = "３つの正規母集団①②③についての事前情報が自然共役事前分布①´②´③´(①´②´③´の平均がそれぞれ平均μ 　  ,分散σ　 /ｎ 　、平均μ  　 ,分散σ 　/ｎ 　 、平均μ  　 ,分散σ 　/ｎ 　の正規分布に従い、σ　　　は未知で、それぞれ自由度ν 　,尺度母数λ 　 の逆χ二乗分布に従う)として得られている場合　λ 　=Ｓ　   , ν　　=ｎ　  - 1"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 800
        Me.Button5.Text = "初期表示"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(705, 16)
        Me.HScrollBar2.Maximum = 909
        Me.HScrollBar2.Minimum = -900
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar2.TabIndex = 802
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(500, 19)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(205, 16)
        Me.Label149.TabIndex = 801
        Me.Label149.Text = "平均の選択範囲をずらす"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(251, 148)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 12)
        Me.Label24.TabIndex = 803
        Me.Label24.Text = "0 ｊ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(214, 148)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 12)
        Me.Label25.TabIndex = 804
        Me.Label25.Text = "0 ｊ"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(176, 148)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 12)
        Me.Label28.TabIndex = 805
        Me.Label28.Text = "0 ｊ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(144, 148)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 12)
        Me.Label29.TabIndex = 806
        Me.Label29.Text = "0 ｊ"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(200, 132)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 12)
        Me.Label23.TabIndex = 807
        Me.Label23.Text = "0 ｊ"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(752, 438)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(30, 1)
        Me.Panel10.TabIndex = 808
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(757, 446)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 8)
        Me.Label11.TabIndex = 809
        Me.Label11.Text = "ν"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(769, 450)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 12)
        Me.Label30.TabIndex = 810
        Me.Label30.Text = "1・"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(761, 420)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 16)
        Me.Label34.TabIndex = 811
        Me.Label34.Text = "1"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(840, 422)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 38)
        Me.Panel5.TabIndex = 812
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(660, 422)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 38)
        Me.Panel11.TabIndex = 813
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(856, 422)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1, 38)
        Me.Panel12.TabIndex = 814
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(747, 422)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1, 38)
        Me.Panel13.TabIndex = 815
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(747, 459)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(5, 1)
        Me.Panel14.TabIndex = 816
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(746, 423)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(5, 1)
        Me.Panel15.TabIndex = 817
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(835, 422)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(5, 1)
        Me.Panel16.TabIndex = 818
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Location = New System.Drawing.Point(852, 422)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(5, 1)
        Me.Panel17.TabIndex = 819
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(836, 459)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(5, 1)
        Me.Panel18.TabIndex = 820
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Location = New System.Drawing.Point(660, 458)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(5, 1)
        Me.Panel19.TabIndex = 821
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Location = New System.Drawing.Point(660, 422)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(5, 1)
        Me.Panel20.TabIndex = 822
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.Location = New System.Drawing.Point(852, 459)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(5, 1)
        Me.Panel21.TabIndex = 823
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 824
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(211, 439)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 6)
        Me.Label35.TabIndex = 825
        Me.Label35.Text = "―"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(211, 474)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 6)
        Me.Label40.TabIndex = 826
        Me.Label40.Text = "―"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(211, 511)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 6)
        Me.Label41.TabIndex = 827
        Me.Label41.Text = "―"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(896, 529)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 6)
        Me.Label42.TabIndex = 828
        Me.Label42.Text = "―"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(750, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 829
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 139)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 830
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(542, 635)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(141, 18)
        Me.Label63.TabIndex = 831
        Me.Label63.Text = "Ｄが"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTEIGI
        '
        Me.LabelTEIGI.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTEIGI.Location = New System.Drawing.Point(110, 164)
        Me.LabelTEIGI.Name = "LabelTEIGI"
        Me.LabelTEIGI.Size = New System.Drawing.Size(384, 26)
        Me.LabelTEIGI.TabIndex = 832
        Me.LabelTEIGI.Text = "Symbols: N*(μ*,σ*^2): normal distribution, μ* : mean, σ*^2 : variance, x* : mean o" &
    "f observed values "
        Me.LabelTEIGI.Visible = False
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(884, 471)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(134, 42)
        Me.Label102.TabIndex = 833
        Me.Label102.Text = "(Chi-square distribution with 2 degrees of freedom)"
        Me.Label102.Visible = False
        '
        'PanelBar
        '
        Me.PanelBar.BackColor = System.Drawing.Color.Black
        Me.PanelBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBar.ForeColor = System.Drawing.Color.Black
        Me.PanelBar.Location = New System.Drawing.Point(109, 177)
        Me.PanelBar.Name = "PanelBar"
        Me.PanelBar.Size = New System.Drawing.Size(10, 1)
        Me.PanelBar.TabIndex = 834
        Me.PanelBar.Visible = False
        '
        'Form12
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1019, 711)
        Me.Controls.Add(Me.PanelBar)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.LabelKie2)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.LabelKie19)
        Me.Controls.Add(Me.LabelKie18)
        Me.Controls.Add(Me.LabelKie17)
        Me.Controls.Add(Me.LabelKie16)
        Me.Controls.Add(Me.LabelKie15)
        Me.Controls.Add(Me.LabelKie14)
        Me.Controls.Add(Me.LabelKie13)
        Me.Controls.Add(Me.LabelKie12)
        Me.Controls.Add(Me.LabelKie11)
        Me.Controls.Add(Me.LabelKie10)
        Me.Controls.Add(Me.LabelKie9)
        Me.Controls.Add(Me.LabelKie7)
        Me.Controls.Add(Me.LabelKie8)
        Me.Controls.Add(Me.LabelKie6)
        Me.Controls.Add(Me.LabelKie5)
        Me.Controls.Add(Me.LabelKie4)
        Me.Controls.Add(Me.LabelKie3)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelKie1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.DLabel)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.LabelLelele2)
        Me.Controls.Add(Me.LabelLelele1)
        Me.Controls.Add(Me.LabelLelele3)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Labelbunsan3)
        Me.Controls.Add(Me.Labelbunsan2)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Labelnyu1)
        Me.Controls.Add(Me.Labelnyu2)
        Me.Controls.Add(Me.Labelnyu3)
        Me.Controls.Add(Me.Labelnyunyu)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Labelnyu13)
        Me.Controls.Add(Me.Labelnyu12)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Labelnyu11)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Labelbunsan1)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Labelmaeheihouwa3)
        Me.Controls.Add(Me.maebunsanBar3)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Labelmaeheihouwa2)
        Me.Controls.Add(Me.maebunsanBar2)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Labelmaeheihouwa)
        Me.Controls.Add(Me.maebunsanBar)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.LabelmaeHeikin3)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Labelkansokuheikin3)
        Me.Controls.Add(Me.kansokuheikinBar3)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Labelheihouwa3)
        Me.Controls.Add(Me.heihouwaBar3)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.NumericUpDown03)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.maeHeikinBar3)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Labelheihouwa2)
        Me.Controls.Add(Me.heihouwaBar2)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Labelkansokuheikin2)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.NumericUpDown02)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.LabelmaeHeikin2)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.NumericUpDown01)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.LabelPost)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.LabelHanbun)
        Me.Controls.Add(Me.LabelSaidai)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Labelheihouwa)
        Me.Controls.Add(Me.yokoScaleBar)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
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
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.LabelTEIGI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1035, 920)
        Me.Name = "Form12"
        Me.ShowInTaskbar = False
        Me.Text = "3つの正規母集団の分散の等質性を推測する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
End Class
