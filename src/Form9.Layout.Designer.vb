Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelKagen = New System.Windows.Forms.Panel()
        Me.heihouwaBar = New System.Windows.Forms.TrackBar()
        Me.maeHeikinBar2 = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButtonVer = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown01 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Labela = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar()
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin2 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin = New System.Windows.Forms.Label()
        Me.Labelheihouwa = New System.Windows.Forms.Label()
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
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Labelpost = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.probValue = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown02 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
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
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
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
        Me.LabelAA = New System.Windows.Forms.Label()
        Me.LabelBB = New System.Windows.Forms.Label()
        Me.Label300a = New System.Windows.Forms.Label()
        Me.Label300b = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.maeHeikinBar3 = New System.Windows.Forms.TrackBar()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.NumericUpDown03 = New System.Windows.Forms.NumericUpDown()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Labelheihouwa3 = New System.Windows.Forms.Label()
        Me.heihouwaBar3 = New System.Windows.Forms.TrackBar()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin3 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar3 = New System.Windows.Forms.TrackBar()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin3 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.LabelmaeJ = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Labelmaeshaku = New System.Windows.Forms.Label()
        Me.maeshakuBar = New System.Windows.Forms.TrackBar()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Labelpost2 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.probValue2 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Labelpost3 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.probValue3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Labelheikin1 = New System.Windows.Forms.Label()
        Me.Labeljiyudo1 = New System.Windows.Forms.Label()
        Me.Labelbunsan1 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Labelbunsan2 = New System.Windows.Forms.Label()
        Me.Labeljiyudo2 = New System.Windows.Forms.Label()
        Me.Labelheikin2 = New System.Windows.Forms.Label()
        Me.Labelbunsan01 = New System.Windows.Forms.Label()
        Me.Labeljiyudo01 = New System.Windows.Forms.Label()
        Me.Labelheikin01 = New System.Windows.Forms.Label()
        Me.Labelbunsan3 = New System.Windows.Forms.Label()
        Me.Labeljiyudo3 = New System.Windows.Forms.Label()
        Me.Labelheikin3 = New System.Windows.Forms.Label()
        Me.Labelbunsan03 = New System.Windows.Forms.Label()
        Me.Labeljiyudo03 = New System.Windows.Forms.Label()
        Me.Labelheikin03 = New System.Windows.Forms.Label()
        Me.Labelbunsan02 = New System.Windows.Forms.Label()
        Me.Labeljiyudo02 = New System.Windows.Forms.Label()
        Me.Labelheikin02 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Labelichi1 = New System.Windows.Forms.Label()
        Me.Labelichi2 = New System.Windows.Forms.Label()
        Me.Labelichi3 = New System.Windows.Forms.Label()
        Me.Labelten1 = New System.Windows.Forms.Label()
        Me.Labelten2 = New System.Windows.Forms.Label()
        Me.Labelten3 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Labelten03 = New System.Windows.Forms.Label()
        Me.Labelten02 = New System.Windows.Forms.Label()
        Me.Labelten01 = New System.Windows.Forms.Label()
        Me.Labelichi03 = New System.Windows.Forms.Label()
        Me.Labelichi02 = New System.Windows.Forms.Label()
        Me.Labelichi01 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.switch = New System.Windows.Forms.Button()
        Me.LabelTEIGI = New System.Windows.Forms.Label()
        Me.PanelBar = New System.Windows.Forms.Panel()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(500, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 1)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(500, 280)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 1)
        Me.Panel2.TabIndex = 12
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(500, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 254)
        Me.Panel3.TabIndex = 13
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(1000, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 254)
        Me.Panel4.TabIndex = 14
        '
        'PanelKagen
        '
        Me.PanelKagen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelKagen.Location = New System.Drawing.Point(500, 32)
        Me.PanelKagen.Name = "PanelKagen"
        Me.PanelKagen.Size = New System.Drawing.Size(1, 250)
        Me.PanelKagen.TabIndex = 24
        '
        'heihouwaBar
        '
        Me.heihouwaBar.AutoSize = False
        Me.heihouwaBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar.LargeChange = 1
        Me.heihouwaBar.Location = New System.Drawing.Point(254, 630)
        Me.heihouwaBar.Maximum = 1000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 34)
        Me.heihouwaBar.TabIndex = 87
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 100
        '
        'maeHeikinBar2
        '
        Me.maeHeikinBar2.AutoSize = False
        Me.maeHeikinBar2.LargeChange = 1
        Me.maeHeikinBar2.Location = New System.Drawing.Point(268, 363)
        Me.maeHeikinBar2.Maximum = 100
        Me.maeHeikinBar2.Minimum = -100
        Me.maeHeikinBar2.Name = "maeHeikinBar2"
        Me.maeHeikinBar2.Size = New System.Drawing.Size(216, 34)
        Me.maeHeikinBar2.TabIndex = 86
        Me.maeHeikinBar2.TickFrequency = 40
        Me.maeHeikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(136, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(288, 20)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 327)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 16)
        Me.Label14.TabIndex = 81
        Me.Label14.Text = "①´の標本数ｎ"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 628)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 18)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "①の観測値の偏差平方和S"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 96)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 76
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 40)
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
        Me.NumericUpDown1.Location = New System.Drawing.Point(112, 514)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown1.TabIndex = 88
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown01
        '
        Me.NumericUpDown01.BackColor = System.Drawing.Color.White
        Me.NumericUpDown01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown01.Location = New System.Drawing.Point(116, 323)
        Me.NumericUpDown01.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown01.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown01.Name = "NumericUpDown01"
        Me.NumericUpDown01.ReadOnly = True
        Me.NumericUpDown01.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown01.TabIndex = 99
        Me.NumericUpDown01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown01.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(492, 908)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "2つの正規母集団の平均の差δの事後分布："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(496, 468)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "自由度ν、平均φ、分散σ　の一般ｔ分布を、ｔ（φ,σ  ,ν）とすると、"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(596, 932)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(32, 15)
        Me.Label104.TabIndex = 113
        Me.Label104.Text = "****"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(516, 844)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 16)
        Me.Label20.TabIndex = 108
        Me.Label20.Text = "δ "
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(828, 932)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 16)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "の一般ｔ分布に近似される。"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(540, 932)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "は自由度"
        '
        'Labela
        '
        Me.Labela.Location = New System.Drawing.Point(516, 932)
        Me.Labela.Name = "Labela"
        Me.Labela.Size = New System.Drawing.Size(24, 16)
        Me.Labela.TabIndex = 115
        Me.Labela.Text = "δ"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(684, 932)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(40, 15)
        Me.Label100.TabIndex = 116
        Me.Label100.Text = "*****"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(772, 932)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(48, 15)
        Me.Label101.TabIndex = 118
        Me.Label101.Text = "*****"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(268, 508)
        Me.kansokuheikinBar.Maximum = 100
        Me.kansokuheikinBar.Minimum = -100
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(216, 34)
        Me.kansokuheikinBar.TabIndex = 126
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(268, 321)
        Me.maeHeikinBar.Margin = New System.Windows.Forms.Padding(0)
        Me.maeHeikinBar.Maximum = 100
        Me.maeHeikinBar.Minimum = -100
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(216, 39)
        Me.maeHeikinBar.TabIndex = 143
        Me.maeHeikinBar.TickFrequency = 40
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(100, 335)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 8)
        Me.Label12.TabIndex = 144
        Me.Label12.Text = "01"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(182, 626)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 8)
        Me.Label29.TabIndex = 146
        Me.Label29.Text = "2"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(182, 100)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 8)
        Me.Label36.TabIndex = 150
        Me.Label36.Text = "01"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(156, 108)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(8, 8)
        Me.Label37.TabIndex = 151
        Me.Label37.Text = "2"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(230, 323)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin.TabIndex = 153
        Me.LabelmaeHeikin.Text = "0"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin2
        '
        Me.LabelmaeHeikin2.Location = New System.Drawing.Point(230, 363)
        Me.LabelmaeHeikin2.Name = "LabelmaeHeikin2"
        Me.LabelmaeHeikin2.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin2.TabIndex = 154
        Me.LabelmaeHeikin2.Text = "0 "
        Me.LabelmaeHeikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(230, 518)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin.TabIndex = 155
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Location = New System.Drawing.Point(206, 630)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa.TabIndex = 156
        Me.Labelheihouwa.Text = "100"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(487, 284)
        Me.Labelleft.Name = "Labelleft"
        Me.Labelleft.Size = New System.Drawing.Size(36, 16)
        Me.Labelleft.TabIndex = 158
        Me.Labelleft.Text = "-100"
        '
        'Labelmid
        '
        Me.Labelmid.Location = New System.Drawing.Point(732, 284)
        Me.Labelmid.Name = "Labelmid"
        Me.Labelmid.Size = New System.Drawing.Size(40, 16)
        Me.Labelmid.TabIndex = 159
        Me.Labelmid.Text = "0"
        Me.Labelmid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelright
        '
        Me.Labelright.Location = New System.Drawing.Point(976, 284)
        Me.Labelright.Name = "Labelright"
        Me.Labelright.Size = New System.Drawing.Size(32, 16)
        Me.Labelright.TabIndex = 160
        Me.Labelright.Text = "100"
        Me.Labelright.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(625, 298)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(383, 45)
        Me.TrackBarJogen.TabIndex = 162
        Me.TrackBarJogen.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarJogen.Value = 250
        '
        'TrackBarKagen
        '
        Me.TrackBarKagen.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBarKagen.LargeChange = 1
        Me.TrackBarKagen.Location = New System.Drawing.Point(625, 320)
        Me.TrackBarKagen.Maximum = 250
        Me.TrackBarKagen.Name = "TrackBarKagen"
        Me.TrackBarKagen.Size = New System.Drawing.Size(383, 45)
        Me.TrackBarKagen.TabIndex = 161
        Me.TrackBarKagen.TickFrequency = 5
        Me.TrackBarKagen.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'PanelJogen
        '
        Me.PanelJogen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelJogen.Location = New System.Drawing.Point(1000, 30)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 163
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(692, 844)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(32, 15)
        Me.Label105.TabIndex = 166
        Me.Label105.Text = "****"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(780, 844)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 15)
        Me.Label106.TabIndex = 167
        Me.Label106.Text = "　　***"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(980, 956)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 182
        Me.Label49.Text = ")"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(924, 956)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 181
        Me.Label47.Text = "±"
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(940, 956)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(48, 15)
        Me.LabelKakushin2.TabIndex = 180
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(876, 956)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(48, 15)
        Me.LabelKakushin.TabIndex = 179
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(860, 956)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 16)
        Me.Label44.TabIndex = 178
        Me.Label44.Text = "("
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(716, 956)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 15)
        Me.Label18.TabIndex = 177
        Me.Label18.Text = "事後分布の95％確信区間"
        '
        'LabelKagen
        '
        Me.LabelKagen.Location = New System.Drawing.Point(581, 334)
        Me.LabelKagen.Name = "LabelKagen"
        Me.LabelKagen.Size = New System.Drawing.Size(44, 15)
        Me.LabelKagen.TabIndex = 186
        Me.LabelKagen.Text = "-100"
        Me.LabelKagen.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(581, 302)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(44, 15)
        Me.LabelJogen.TabIndex = 185
        Me.LabelJogen.Text = "100"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(465, 305)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 16)
        Me.Label26.TabIndex = 184
        Me.Label26.Text = "範囲上限"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(458, 337)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 16)
        Me.Label27.TabIndex = 183
        Me.Label27.Text = "範囲下限"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(825, 384)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 12)
        Me.Label53.TabIndex = 202
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(777, 384)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(44, 12)
        Me.Label202.TabIndex = 201
        Me.Label202.Text = "1"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(761, 384)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(16, 12)
        Me.Label55.TabIndex = 200
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(713, 384)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(44, 12)
        Me.Label203.TabIndex = 199
        Me.Label203.Text = "0"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelpost
        '
        Me.Labelpost.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelpost.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelpost.Location = New System.Drawing.Point(977, 384)
        Me.Labelpost.Name = "Labelpost"
        Me.Labelpost.Size = New System.Drawing.Size(40, 12)
        Me.Labelpost.TabIndex = 198
        Me.Labelpost.Text = "1"
        Me.Labelpost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(825, 368)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(148, 12)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "の範囲で存在する確率≒"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(777, 368)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(44, 12)
        Me.Label200.TabIndex = 195
        Me.Label200.Text = "1"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(761, 368)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 12)
        Me.Label25.TabIndex = 194
        Me.Label25.Text = "と"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(713, 368)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(44, 12)
        Me.Label201.TabIndex = 193
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(977, 368)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(40, 12)
        Me.probValue.TabIndex = 192
        Me.probValue.Text = "***"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(212, 371)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 8)
        Me.Label46.TabIndex = 204
        Me.Label46.Text = "02"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(100, 375)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 8)
        Me.Label19.TabIndex = 207
        Me.Label19.Text = "02"
        '
        'NumericUpDown02
        '
        Me.NumericUpDown02.BackColor = System.Drawing.Color.White
        Me.NumericUpDown02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown02.Location = New System.Drawing.Point(116, 363)
        Me.NumericUpDown02.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown02.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown02.Name = "NumericUpDown02"
        Me.NumericUpDown02.ReadOnly = True
        Me.NumericUpDown02.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown02.TabIndex = 206
        Me.NumericUpDown02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown02.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 367)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 16)
        Me.Label21.TabIndex = 205
        Me.Label21.Text = "②´の標本数ｎ"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(112, 550)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 213
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(230, 554)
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
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(268, 548)
        Me.kansokuheikinBar2.Maximum = 100
        Me.kansokuheikinBar2.Minimum = -100
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(216, 32)
        Me.kansokuheikinBar2.TabIndex = 215
        Me.kansokuheikinBar2.TickFrequency = 40
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Labelheihouwa2
        '
        Me.Labelheihouwa2.Location = New System.Drawing.Point(206, 662)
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
        Me.heihouwaBar2.Location = New System.Drawing.Point(254, 664)
        Me.heihouwaBar2.Maximum = 1000
        Me.heihouwaBar2.Minimum = 1
        Me.heihouwaBar2.Name = "heihouwaBar2"
        Me.heihouwaBar2.Size = New System.Drawing.Size(230, 29)
        Me.heihouwaBar2.TabIndex = 218
        Me.heihouwaBar2.TickFrequency = 100
        Me.heihouwaBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2.Value = 100
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(8, 662)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(184, 16)
        Me.Label57.TabIndex = 217
        Me.Label57.Text = "②の観測値の偏差平方和S"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(183, 662)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 8)
        Me.Label60.TabIndex = 220
        Me.Label60.Text = "2"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(68, 530)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 8)
        Me.Label32.TabIndex = 221
        Me.Label32.Text = "1"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(68, 570)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 8)
        Me.Label52.TabIndex = 222
        Me.Label52.Text = "2"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(183, 636)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 8)
        Me.Label56.TabIndex = 223
        Me.Label56.Text = "1"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(183, 670)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 8)
        Me.Label61.TabIndex = 224
        Me.Label61.Text = "2"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(140, 32)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(344, 32)
        Me.Label62.TabIndex = 226
        Me.Label62.Text = "３つの正規母集団①②③についての事前情報が得られていない場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(140, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(344, 80)
        Me.Label9.TabIndex = 227
        Me.Label9.Text = "３つの正規母集団①②③についての事前情報が自然共役事前分布①´②´③´(①´②´③´の平均がそれぞ" & _
    "れ平均μ 　  ,分散σ　 /ｎ 　、平均μ  　 ,分散σ 　/ｎ 　 、平均μ  　 ,分散σ 　/ｎ 　の正規分布に従い、σ　　　は" & _
    "未知で、それぞれ自由度ν 　,尺度母数λ 　 の逆χ二乗分布に従う)として得られている場合"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 311)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 38)
        Me.Label30.TabIndex = 231
        Me.Label30.Text = "事前正規分布"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(212, 331)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(16, 8)
        Me.Label48.TabIndex = 233
        Me.Label48.Text = "01"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 351)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(100, 40)
        Me.Label66.TabIndex = 234
        Me.Label66.Text = "事前正規分布　"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 522)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 236
        Me.Label10.Text = "標本数ｎ"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 562)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 16)
        Me.Label51.TabIndex = 237
        Me.Label51.Text = "標本数ｎ"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 506)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(96, 40)
        Me.Label67.TabIndex = 238
        Me.Label67.Text = "①の観測値の"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(8, 546)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(96, 36)
        Me.Label68.TabIndex = 240
        Me.Label68.Text = "②の観測値の"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(498, 368)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(211, 12)
        Me.Label71.TabIndex = 244
        Me.Label71.Text = "事前正規分布①´で平均が"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(498, 384)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(215, 12)
        Me.Label72.TabIndex = 245
        Me.Label72.Text = "①の周辺事後分布で平均が"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(980, 868)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(8, 16)
        Me.Label42.TabIndex = 260
        Me.Label42.Text = ")"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(924, 868)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 15)
        Me.Label43.TabIndex = 259
        Me.Label43.Text = "±"
        '
        'LabelmaeKakushin2
        '
        Me.LabelmaeKakushin2.Location = New System.Drawing.Point(940, 868)
        Me.LabelmaeKakushin2.Name = "LabelmaeKakushin2"
        Me.LabelmaeKakushin2.Size = New System.Drawing.Size(48, 15)
        Me.LabelmaeKakushin2.TabIndex = 258
        '
        'LabelmaeKakushin
        '
        Me.LabelmaeKakushin.Location = New System.Drawing.Point(876, 868)
        Me.LabelmaeKakushin.Name = "LabelmaeKakushin"
        Me.LabelmaeKakushin.Size = New System.Drawing.Size(48, 15)
        Me.LabelmaeKakushin.TabIndex = 257
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(860, 868)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 16)
        Me.Label74.TabIndex = 256
        Me.Label74.Text = "("
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(716, 868)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(144, 15)
        Me.Label75.TabIndex = 255
        Me.Label75.Text = "事前分布の95％確信区間"
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(604, 844)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(32, 15)
        Me.Label109.TabIndex = 254
        Me.Label109.Text = "****"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(828, 844)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(152, 16)
        Me.Label77.TabIndex = 253
        Me.Label77.Text = "の一般ｔ分布に近似される。"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(548, 844)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(56, 16)
        Me.Label78.TabIndex = 252
        Me.Label78.Text = "は自由度"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(532, 852)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(8, 8)
        Me.Label59.TabIndex = 261
        Me.Label59.Text = "0"
        '
        'LabelAA
        '
        Me.LabelAA.Location = New System.Drawing.Point(80, 759)
        Me.LabelAA.Name = "LabelAA"
        Me.LabelAA.Size = New System.Drawing.Size(20, 16)
        Me.LabelAA.TabIndex = 283
        Me.LabelAA.Text = "a="
        Me.LabelAA.Visible = False
        '
        'LabelBB
        '
        Me.LabelBB.Location = New System.Drawing.Point(264, 759)
        Me.LabelBB.Name = "LabelBB"
        Me.LabelBB.Size = New System.Drawing.Size(20, 16)
        Me.LabelBB.TabIndex = 284
        Me.LabelBB.Text = "b="
        Me.LabelBB.Visible = False
        '
        'Label300a
        '
        Me.Label300a.Location = New System.Drawing.Point(104, 759)
        Me.Label300a.Name = "Label300a"
        Me.Label300a.Size = New System.Drawing.Size(112, 16)
        Me.Label300a.TabIndex = 285
        Me.Label300a.Visible = False
        '
        'Label300b
        '
        Me.Label300b.Location = New System.Drawing.Point(296, 759)
        Me.Label300b.Name = "Label300b"
        Me.Label300b.Size = New System.Drawing.Size(96, 20)
        Me.Label300b.TabIndex = 286
        Me.Label300b.Visible = False
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(636, 844)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(56, 16)
        Me.Label95.TabIndex = 287
        Me.Label95.Text = "、期待値"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(740, 844)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(40, 16)
        Me.Label96.TabIndex = 288
        Me.Label96.Text = "、分散"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(628, 932)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 289
        Me.Label5.Text = "、期待値"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(724, 932)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 290
        Me.Label7.Text = "、分散"
        '
        'maeHeikinBar3
        '
        Me.maeHeikinBar3.AutoSize = False
        Me.maeHeikinBar3.LargeChange = 1
        Me.maeHeikinBar3.Location = New System.Drawing.Point(268, 403)
        Me.maeHeikinBar3.Maximum = 100
        Me.maeHeikinBar3.Minimum = -100
        Me.maeHeikinBar3.Name = "maeHeikinBar3"
        Me.maeHeikinBar3.Size = New System.Drawing.Size(216, 27)
        Me.maeHeikinBar3.TabIndex = 293
        Me.maeHeikinBar3.TickFrequency = 40
        Me.maeHeikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(100, 415)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 8)
        Me.Label58.TabIndex = 296
        Me.Label58.Text = "03"
        '
        'NumericUpDown03
        '
        Me.NumericUpDown03.BackColor = System.Drawing.Color.White
        Me.NumericUpDown03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown03.Location = New System.Drawing.Point(116, 399)
        Me.NumericUpDown03.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown03.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown03.Name = "NumericUpDown03"
        Me.NumericUpDown03.ReadOnly = True
        Me.NumericUpDown03.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown03.TabIndex = 295
        Me.NumericUpDown03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown03.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 407)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(100, 16)
        Me.Label63.TabIndex = 294
        Me.Label63.Text = "③´の標本数ｎ"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(68, 606)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(16, 8)
        Me.Label64.TabIndex = 303
        Me.Label64.Text = "3"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown3.Location = New System.Drawing.Point(112, 586)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown3.TabIndex = 302
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(8, 598)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(96, 16)
        Me.Label79.TabIndex = 304
        Me.Label79.Text = "標本数ｎ"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(183, 704)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 8)
        Me.Label85.TabIndex = 310
        Me.Label85.Text = "3"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(183, 694)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 8)
        Me.Label86.TabIndex = 309
        Me.Label86.Text = "2"
        '
        'Labelheihouwa3
        '
        Me.Labelheihouwa3.Location = New System.Drawing.Point(206, 695)
        Me.Labelheihouwa3.Name = "Labelheihouwa3"
        Me.Labelheihouwa3.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa3.TabIndex = 308
        Me.Labelheihouwa3.Text = "100"
        Me.Labelheihouwa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar3
        '
        Me.heihouwaBar3.AutoSize = False
        Me.heihouwaBar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar3.LargeChange = 1
        Me.heihouwaBar3.Location = New System.Drawing.Point(254, 697)
        Me.heihouwaBar3.Maximum = 1000
        Me.heihouwaBar3.Minimum = 1
        Me.heihouwaBar3.Name = "heihouwaBar3"
        Me.heihouwaBar3.Size = New System.Drawing.Size(230, 31)
        Me.heihouwaBar3.TabIndex = 307
        Me.heihouwaBar3.TickFrequency = 100
        Me.heihouwaBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar3.Value = 100
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(8, 694)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(184, 16)
        Me.Label88.TabIndex = 306
        Me.Label88.Text = "③の観測値の偏差平方和S"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(8, 582)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(96, 34)
        Me.Label90.TabIndex = 314
        Me.Label90.Text = "③の観測値の"
        '
        'Labelkansokuheikin3
        '
        Me.Labelkansokuheikin3.Location = New System.Drawing.Point(230, 590)
        Me.Labelkansokuheikin3.Name = "Labelkansokuheikin3"
        Me.Labelkansokuheikin3.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin3.TabIndex = 313
        Me.Labelkansokuheikin3.Text = "0"
        Me.Labelkansokuheikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar3
        '
        Me.kansokuheikinBar3.AutoSize = False
        Me.kansokuheikinBar3.LargeChange = 1
        Me.kansokuheikinBar3.Location = New System.Drawing.Point(268, 586)
        Me.kansokuheikinBar3.Maximum = 100
        Me.kansokuheikinBar3.Minimum = -100
        Me.kansokuheikinBar3.Name = "kansokuheikinBar3"
        Me.kansokuheikinBar3.Size = New System.Drawing.Size(216, 38)
        Me.kansokuheikinBar3.TabIndex = 312
        Me.kansokuheikinBar3.TickFrequency = 40
        Me.kansokuheikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(212, 407)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 8)
        Me.Label99.TabIndex = 317
        Me.Label99.Text = "03"
        '
        'LabelmaeHeikin3
        '
        Me.LabelmaeHeikin3.Location = New System.Drawing.Point(230, 403)
        Me.LabelmaeHeikin3.Name = "LabelmaeHeikin3"
        Me.LabelmaeHeikin3.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin3.TabIndex = 316
        Me.LabelmaeHeikin3.Text = "0 "
        Me.LabelmaeHeikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(8, 391)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(100, 39)
        Me.Label103.TabIndex = 318
        Me.Label103.Text = "事前正規分布　"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(52, 477)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(8, 8)
        Me.Label82.TabIndex = 328
        Me.Label82.Text = "2"
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(208, 485)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 8)
        Me.Label83.TabIndex = 327
        Me.Label83.Text = "0"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(4, 477)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(238, 16)
        Me.Label84.TabIndex = 326
        Me.Label84.Text = "分散σ　の事前分布の自由度ν　＝"
        '
        'LabelmaeJ
        '
        Me.LabelmaeJ.Location = New System.Drawing.Point(242, 479)
        Me.LabelmaeJ.Name = "LabelmaeJ"
        Me.LabelmaeJ.Size = New System.Drawing.Size(24, 16)
        Me.LabelmaeJ.TabIndex = 325
        Me.LabelmaeJ.Text = "6"
        Me.LabelmaeJ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(52, 437)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(8, 8)
        Me.Label70.TabIndex = 324
        Me.Label70.Text = "2"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(193, 461)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 8)
        Me.Label33.TabIndex = 323
        Me.Label33.Text = "0"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(4, 437)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(201, 24)
        Me.Label50.TabIndex = 322
        Me.Label50.Text = "分散σ　の事前分布の"
        '
        'Labelmaeshaku
        '
        Me.Labelmaeshaku.Location = New System.Drawing.Point(206, 443)
        Me.Labelmaeshaku.Name = "Labelmaeshaku"
        Me.Labelmaeshaku.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeshaku.TabIndex = 321
        Me.Labelmaeshaku.Text = "100"
        Me.Labelmaeshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeshakuBar
        '
        Me.maeshakuBar.AutoSize = False
        Me.maeshakuBar.LargeChange = 1
        Me.maeshakuBar.Location = New System.Drawing.Point(254, 440)
        Me.maeshakuBar.Maximum = 1000
        Me.maeshakuBar.Minimum = 1
        Me.maeshakuBar.Name = "maeshakuBar"
        Me.maeshakuBar.Size = New System.Drawing.Size(230, 29)
        Me.maeshakuBar.TabIndex = 320
        Me.maeshakuBar.TickFrequency = 40
        Me.maeshakuBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar.Value = 100
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(46, 453)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(155, 16)
        Me.Label34.TabIndex = 331
        Me.Label34.Text = "　　　　　　　尺度母数λ"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(168, 399)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 332
        Me.Label8.Text = "平均μ"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(168, 323)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 16)
        Me.Label23.TabIndex = 335
        Me.Label23.Text = "平均μ"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(168, 363)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 16)
        Me.Label31.TabIndex = 336
        Me.Label31.Text = "平均μ"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(208, 594)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 8)
        Me.Label76.TabIndex = 354
        Me.Label76.Text = "3"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(168, 514)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(72, 16)
        Me.Label80.TabIndex = 353
        Me.Label80.Text = "平均x"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(208, 558)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(16, 8)
        Me.Label91.TabIndex = 350
        Me.Label91.Text = "2"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(208, 522)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 8)
        Me.Label93.TabIndex = 348
        Me.Label93.Text = "1"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(168, 550)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 355
        Me.Label13.Text = "平均x"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(168, 586)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 356
        Me.Label17.Text = "平均x"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Red
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(12, 168)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(228, 24)
        Me.CheckBox1.TabIndex = 357
        Me.CheckBox1.Text = "①の平均の周辺事後分布のグラフを表示"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.RoyalBlue
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(12, 196)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(228, 24)
        Me.CheckBox2.TabIndex = 358
        Me.CheckBox2.Text = "②の平均の周辺事後分布のグラフを表示"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.BackColor = System.Drawing.Color.Orange
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Location = New System.Drawing.Point(12, 224)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(228, 24)
        Me.CheckBox3.TabIndex = 359
        Me.CheckBox3.Text = "③の平均の周辺事後分布のグラフを表示"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.Color.Pink
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Location = New System.Drawing.Point(256, 168)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(220, 24)
        Me.CheckBox4.TabIndex = 360
        Me.CheckBox4.Text = "①の平均の事前分布①´のグラフを表示"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.BackColor = System.Drawing.Color.LightBlue
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(256, 196)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(220, 24)
        Me.CheckBox5.TabIndex = 361
        Me.CheckBox5.Text = "②の平均の事前分布②´のグラフを表示"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.BackColor = System.Drawing.Color.Gold
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Location = New System.Drawing.Point(256, 224)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(220, 24)
        Me.CheckBox6.TabIndex = 362
        Me.CheckBox6.Text = "③の平均の事前分布③´のグラフを表示"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(498, 416)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(215, 12)
        Me.Label28.TabIndex = 374
        Me.Label28.Text = "②の周辺事後分布で平均が"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(498, 400)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(211, 12)
        Me.Label35.TabIndex = 373
        Me.Label35.Text = "事前正規分布②´で平均が"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(825, 416)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(148, 12)
        Me.Label38.TabIndex = 372
        Me.Label38.Text = "の範囲で存在する確率≒"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(777, 416)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(44, 12)
        Me.Label206.TabIndex = 371
        Me.Label206.Text = "1"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(761, 416)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 12)
        Me.Label65.TabIndex = 370
        Me.Label65.Text = "と"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(713, 416)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(44, 12)
        Me.Label207.TabIndex = 369
        Me.Label207.Text = "0"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelpost2
        '
        Me.Labelpost2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelpost2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelpost2.Location = New System.Drawing.Point(977, 416)
        Me.Labelpost2.Name = "Labelpost2"
        Me.Labelpost2.Size = New System.Drawing.Size(40, 12)
        Me.Labelpost2.TabIndex = 368
        Me.Labelpost2.Text = "1"
        Me.Labelpost2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(825, 400)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(148, 12)
        Me.Label87.TabIndex = 367
        Me.Label87.Text = "の範囲で存在する確率≒"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(777, 400)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(44, 12)
        Me.Label204.TabIndex = 366
        Me.Label204.Text = "1"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(761, 400)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 12)
        Me.Label92.TabIndex = 365
        Me.Label92.Text = "と"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(713, 400)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(44, 12)
        Me.Label205.TabIndex = 364
        Me.Label205.Text = "0"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue2
        '
        Me.probValue2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.probValue2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue2.Location = New System.Drawing.Point(977, 400)
        Me.probValue2.Name = "probValue2"
        Me.probValue2.Size = New System.Drawing.Size(40, 12)
        Me.probValue2.TabIndex = 363
        Me.probValue2.Text = "***"
        Me.probValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(499, 448)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(214, 12)
        Me.Label98.TabIndex = 386
        Me.Label98.Text = "③の周辺事後分布で平均が"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(499, 432)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(210, 12)
        Me.Label102.TabIndex = 385
        Me.Label102.Text = "事前正規分布③´で平均が"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(825, 448)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(148, 12)
        Me.Label107.TabIndex = 384
        Me.Label107.Text = "の範囲で存在する確率≒"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.Location = New System.Drawing.Point(777, 448)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(44, 12)
        Me.Label210.TabIndex = 383
        Me.Label210.Text = "1"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(761, 448)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 12)
        Me.Label110.TabIndex = 382
        Me.Label110.Text = "と"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.Location = New System.Drawing.Point(713, 448)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(44, 12)
        Me.Label211.TabIndex = 381
        Me.Label211.Text = "0"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelpost3
        '
        Me.Labelpost3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelpost3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelpost3.Location = New System.Drawing.Point(977, 448)
        Me.Labelpost3.Name = "Labelpost3"
        Me.Labelpost3.Size = New System.Drawing.Size(40, 12)
        Me.Labelpost3.TabIndex = 380
        Me.Labelpost3.Text = "1"
        Me.Labelpost3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(825, 432)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(148, 12)
        Me.Label113.TabIndex = 379
        Me.Label113.Text = "の範囲で存在する確率≒"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.Location = New System.Drawing.Point(777, 432)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(44, 12)
        Me.Label208.TabIndex = 378
        Me.Label208.Text = "1"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(761, 432)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(16, 12)
        Me.Label115.TabIndex = 377
        Me.Label115.Text = "と"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.Location = New System.Drawing.Point(713, 432)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(44, 12)
        Me.Label209.TabIndex = 376
        Me.Label209.Text = "0"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue3
        '
        Me.probValue3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.probValue3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue3.Location = New System.Drawing.Point(977, 432)
        Me.probValue3.Name = "probValue3"
        Me.probValue3.Size = New System.Drawing.Size(40, 12)
        Me.probValue3.TabIndex = 375
        Me.probValue3.Text = "***"
        Me.probValue3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(546, 534)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 12)
        Me.Label3.TabIndex = 387
        Me.Label3.Text = "①´の平均の周辺事前分布はt("
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(546, 518)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(266, 12)
        Me.Label22.TabIndex = 389
        Me.Label22.Text = "③の平均の周辺事後分布は  t("
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(546, 502)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(266, 12)
        Me.Label118.TabIndex = 391
        Me.Label118.Text = "②の平均の周辺事後分布は  t("
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(546, 486)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(266, 12)
        Me.Label119.TabIndex = 392
        Me.Label119.Text = "①の平均の周辺事後分布は  t("
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(546, 566)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(266, 12)
        Me.Label4.TabIndex = 393
        Me.Label4.Text = "③´の平均の周辺事前分布はt("
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(546, 550)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(266, 12)
        Me.Label24.TabIndex = 394
        Me.Label24.Text = "②´の平均の周辺事前分布はt("
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelheikin1
        '
        Me.Labelheikin1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelheikin1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheikin1.Location = New System.Drawing.Point(814, 486)
        Me.Labelheikin1.Name = "Labelheikin1"
        Me.Labelheikin1.Size = New System.Drawing.Size(44, 12)
        Me.Labelheikin1.TabIndex = 395
        Me.Labelheikin1.Text = "aaaaa"
        Me.Labelheikin1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeljiyudo1
        '
        Me.Labeljiyudo1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labeljiyudo1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljiyudo1.Location = New System.Drawing.Point(924, 486)
        Me.Labeljiyudo1.Name = "Labeljiyudo1"
        Me.Labeljiyudo1.Size = New System.Drawing.Size(20, 12)
        Me.Labeljiyudo1.TabIndex = 396
        Me.Labeljiyudo1.Text = "aa"
        Me.Labeljiyudo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelbunsan1
        '
        Me.Labelbunsan1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbunsan1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelbunsan1.Location = New System.Drawing.Point(868, 486)
        Me.Labelbunsan1.Name = "Labelbunsan1"
        Me.Labelbunsan1.Size = New System.Drawing.Size(44, 12)
        Me.Labelbunsan1.TabIndex = 397
        Me.Labelbunsan1.Text = "aaaaaa"
        Me.Labelbunsan1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(858, 486)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(4, 12)
        Me.Label123.TabIndex = 398
        Me.Label123.Text = ","
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labelbunsan2
        '
        Me.Labelbunsan2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbunsan2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelbunsan2.Location = New System.Drawing.Point(868, 502)
        Me.Labelbunsan2.Name = "Labelbunsan2"
        Me.Labelbunsan2.Size = New System.Drawing.Size(44, 12)
        Me.Labelbunsan2.TabIndex = 401
        Me.Labelbunsan2.Text = "bbbbbb"
        Me.Labelbunsan2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeljiyudo2
        '
        Me.Labeljiyudo2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labeljiyudo2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljiyudo2.Location = New System.Drawing.Point(924, 502)
        Me.Labeljiyudo2.Name = "Labeljiyudo2"
        Me.Labeljiyudo2.Size = New System.Drawing.Size(20, 12)
        Me.Labeljiyudo2.TabIndex = 400
        Me.Labeljiyudo2.Text = "bb"
        Me.Labeljiyudo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelheikin2
        '
        Me.Labelheikin2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelheikin2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheikin2.Location = New System.Drawing.Point(814, 502)
        Me.Labelheikin2.Name = "Labelheikin2"
        Me.Labelheikin2.Size = New System.Drawing.Size(44, 12)
        Me.Labelheikin2.TabIndex = 399
        Me.Labelheikin2.Text = "bbbbb"
        Me.Labelheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelbunsan01
        '
        Me.Labelbunsan01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbunsan01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelbunsan01.Location = New System.Drawing.Point(868, 534)
        Me.Labelbunsan01.Name = "Labelbunsan01"
        Me.Labelbunsan01.Size = New System.Drawing.Size(44, 12)
        Me.Labelbunsan01.TabIndex = 407
        Me.Labelbunsan01.Text = "dddddd"
        Me.Labelbunsan01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeljiyudo01
        '
        Me.Labeljiyudo01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labeljiyudo01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljiyudo01.Location = New System.Drawing.Point(924, 534)
        Me.Labeljiyudo01.Name = "Labeljiyudo01"
        Me.Labeljiyudo01.Size = New System.Drawing.Size(20, 12)
        Me.Labeljiyudo01.TabIndex = 406
        Me.Labeljiyudo01.Text = "dd"
        Me.Labeljiyudo01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelheikin01
        '
        Me.Labelheikin01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelheikin01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheikin01.Location = New System.Drawing.Point(814, 534)
        Me.Labelheikin01.Name = "Labelheikin01"
        Me.Labelheikin01.Size = New System.Drawing.Size(44, 12)
        Me.Labelheikin01.TabIndex = 405
        Me.Labelheikin01.Text = "ddddd"
        Me.Labelheikin01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelbunsan3
        '
        Me.Labelbunsan3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbunsan3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelbunsan3.Location = New System.Drawing.Point(868, 518)
        Me.Labelbunsan3.Name = "Labelbunsan3"
        Me.Labelbunsan3.Size = New System.Drawing.Size(44, 12)
        Me.Labelbunsan3.TabIndex = 404
        Me.Labelbunsan3.Text = "cccccc"
        Me.Labelbunsan3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeljiyudo3
        '
        Me.Labeljiyudo3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labeljiyudo3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljiyudo3.Location = New System.Drawing.Point(924, 518)
        Me.Labeljiyudo3.Name = "Labeljiyudo3"
        Me.Labeljiyudo3.Size = New System.Drawing.Size(20, 12)
        Me.Labeljiyudo3.TabIndex = 403
        Me.Labeljiyudo3.Text = "cc"
        Me.Labeljiyudo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelheikin3
        '
        Me.Labelheikin3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelheikin3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheikin3.Location = New System.Drawing.Point(814, 518)
        Me.Labelheikin3.Name = "Labelheikin3"
        Me.Labelheikin3.Size = New System.Drawing.Size(44, 12)
        Me.Labelheikin3.TabIndex = 402
        Me.Labelheikin3.Text = "ccccc"
        Me.Labelheikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelbunsan03
        '
        Me.Labelbunsan03.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbunsan03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelbunsan03.Location = New System.Drawing.Point(868, 566)
        Me.Labelbunsan03.Name = "Labelbunsan03"
        Me.Labelbunsan03.Size = New System.Drawing.Size(44, 12)
        Me.Labelbunsan03.TabIndex = 413
        Me.Labelbunsan03.Text = "ffffff"
        Me.Labelbunsan03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeljiyudo03
        '
        Me.Labeljiyudo03.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labeljiyudo03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljiyudo03.Location = New System.Drawing.Point(924, 566)
        Me.Labeljiyudo03.Name = "Labeljiyudo03"
        Me.Labeljiyudo03.Size = New System.Drawing.Size(20, 12)
        Me.Labeljiyudo03.TabIndex = 412
        Me.Labeljiyudo03.Text = "ff"
        Me.Labeljiyudo03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelheikin03
        '
        Me.Labelheikin03.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelheikin03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheikin03.Location = New System.Drawing.Point(814, 566)
        Me.Labelheikin03.Name = "Labelheikin03"
        Me.Labelheikin03.Size = New System.Drawing.Size(44, 12)
        Me.Labelheikin03.TabIndex = 411
        Me.Labelheikin03.Text = "fffff"
        Me.Labelheikin03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelbunsan02
        '
        Me.Labelbunsan02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbunsan02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelbunsan02.Location = New System.Drawing.Point(868, 550)
        Me.Labelbunsan02.Name = "Labelbunsan02"
        Me.Labelbunsan02.Size = New System.Drawing.Size(44, 12)
        Me.Labelbunsan02.TabIndex = 410
        Me.Labelbunsan02.Text = "eeeeee"
        Me.Labelbunsan02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeljiyudo02
        '
        Me.Labeljiyudo02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labeljiyudo02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeljiyudo02.Location = New System.Drawing.Point(924, 550)
        Me.Labeljiyudo02.Name = "Labeljiyudo02"
        Me.Labeljiyudo02.Size = New System.Drawing.Size(20, 12)
        Me.Labeljiyudo02.TabIndex = 409
        Me.Labeljiyudo02.Text = "ee"
        Me.Labeljiyudo02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelheikin02
        '
        Me.Labelheikin02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelheikin02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheikin02.Location = New System.Drawing.Point(814, 550)
        Me.Labelheikin02.Name = "Labelheikin02"
        Me.Labelheikin02.Size = New System.Drawing.Size(44, 12)
        Me.Labelheikin02.TabIndex = 408
        Me.Labelheikin02.Text = "eeeee"
        Me.Labelheikin02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(858, 502)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(4, 12)
        Me.Label73.TabIndex = 414
        Me.Label73.Text = ","
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(858, 534)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(4, 12)
        Me.Label120.TabIndex = 416
        Me.Label120.Text = ","
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(858, 518)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(4, 12)
        Me.Label121.TabIndex = 415
        Me.Label121.Text = ","
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(916, 534)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(4, 12)
        Me.Label122.TabIndex = 420
        Me.Label122.Text = ","
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(916, 518)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(4, 12)
        Me.Label124.TabIndex = 419
        Me.Label124.Text = ","
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(916, 502)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(4, 12)
        Me.Label125.TabIndex = 418
        Me.Label125.Text = ","
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(916, 486)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(4, 12)
        Me.Label126.TabIndex = 417
        Me.Label126.Text = ","
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(916, 566)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(4, 12)
        Me.Label131.TabIndex = 424
        Me.Label131.Text = ","
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(916, 550)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(4, 12)
        Me.Label132.TabIndex = 423
        Me.Label132.Text = ","
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(858, 566)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(4, 12)
        Me.Label133.TabIndex = 422
        Me.Label133.Text = ","
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(858, 550)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(4, 12)
        Me.Label134.TabIndex = 421
        Me.Label134.Text = ","
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(946, 486)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(48, 12)
        Me.Label127.TabIndex = 425
        Me.Label127.Text = ") に従う"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(946, 502)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(48, 12)
        Me.Label128.TabIndex = 426
        Me.Label128.Text = ") に従う"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(946, 518)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(48, 12)
        Me.Label129.TabIndex = 427
        Me.Label129.Text = ") に従う"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(946, 550)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(48, 12)
        Me.Label130.TabIndex = 428
        Me.Label130.Text = ") に従う"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(946, 534)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(48, 12)
        Me.Label135.TabIndex = 429
        Me.Label135.Text = ") に従う"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(946, 566)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(48, 12)
        Me.Label136.TabIndex = 430
        Me.Label136.Text = ") に従う"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(492, 586)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(354, 16)
        Me.Label137.TabIndex = 431
        Me.Label137.Text = "①②③の平均ベクトルの事後分布は、"
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(489, 608)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(79, 36)
        Me.Label138.TabIndex = 432
        Me.Label138.Text = "位置ベクトル"
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(631, 608)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(63, 38)
        Me.Label139.TabIndex = 433
        Me.Label139.Text = "尺度行列"
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(772, 608)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(48, 16)
        Me.Label140.TabIndex = 434
        Me.Label140.Text = "自由度"
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(840, 608)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(177, 56)
        Me.Label141.TabIndex = 435
        Me.Label141.Text = "の三次元多変量t分布に従う"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(568, 604)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 40)
        Me.Panel5.TabIndex = 436
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(624, 604)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 40)
        Me.Panel6.TabIndex = 437
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1, 64)
        Me.Panel7.TabIndex = 438
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(568, 604)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(6, 1)
        Me.Panel9.TabIndex = 440
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(568, 644)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(6, 1)
        Me.Panel10.TabIndex = 441
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(620, 644)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(6, 1)
        Me.Panel11.TabIndex = 442
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(618, 604)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(6, 1)
        Me.Panel12.TabIndex = 443
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(764, 604)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(6, 1)
        Me.Panel8.TabIndex = 449
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(764, 644)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(6, 1)
        Me.Panel13.TabIndex = 448
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(696, 644)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(6, 1)
        Me.Panel14.TabIndex = 447
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(696, 604)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(6, 1)
        Me.Panel15.TabIndex = 446
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(768, 604)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 40)
        Me.Panel16.TabIndex = 445
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Location = New System.Drawing.Point(696, 604)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1, 40)
        Me.Panel17.TabIndex = 444
        '
        'Labelichi1
        '
        Me.Labelichi1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelichi1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelichi1.Location = New System.Drawing.Point(576, 604)
        Me.Labelichi1.Name = "Labelichi1"
        Me.Labelichi1.Size = New System.Drawing.Size(44, 12)
        Me.Labelichi1.TabIndex = 450
        Me.Labelichi1.Text = "11111"
        Me.Labelichi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelichi2
        '
        Me.Labelichi2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelichi2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelichi2.Location = New System.Drawing.Point(576, 618)
        Me.Labelichi2.Name = "Labelichi2"
        Me.Labelichi2.Size = New System.Drawing.Size(44, 12)
        Me.Labelichi2.TabIndex = 451
        Me.Labelichi2.Text = "99999"
        Me.Labelichi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelichi3
        '
        Me.Labelichi3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelichi3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelichi3.Location = New System.Drawing.Point(576, 634)
        Me.Labelichi3.Name = "Labelichi3"
        Me.Labelichi3.Size = New System.Drawing.Size(44, 12)
        Me.Labelichi3.TabIndex = 452
        Me.Labelichi3.Text = "88888"
        Me.Labelichi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelten1
        '
        Me.Labelten1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelten1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelten1.Location = New System.Drawing.Point(704, 604)
        Me.Labelten1.Name = "Labelten1"
        Me.Labelten1.Size = New System.Drawing.Size(20, 12)
        Me.Labelten1.TabIndex = 453
        Me.Labelten1.Text = "99"
        Me.Labelten1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelten2
        '
        Me.Labelten2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelten2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelten2.Location = New System.Drawing.Point(724, 620)
        Me.Labelten2.Name = "Labelten2"
        Me.Labelten2.Size = New System.Drawing.Size(20, 12)
        Me.Labelten2.TabIndex = 454
        Me.Labelten2.Text = "99"
        Me.Labelten2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelten3
        '
        Me.Labelten3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelten3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelten3.Location = New System.Drawing.Point(744, 634)
        Me.Labelten3.Name = "Labelten3"
        Me.Labelten3.Size = New System.Drawing.Size(20, 12)
        Me.Labelten3.TabIndex = 455
        Me.Labelten3.Text = "99"
        Me.Labelten3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(820, 608)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(20, 12)
        Me.Label148.TabIndex = 456
        Me.Label148.Text = "99"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(820, 670)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(20, 12)
        Me.Label149.TabIndex = 480
        Me.Label149.Text = "99"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelten03
        '
        Me.Labelten03.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelten03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelten03.Location = New System.Drawing.Point(744, 696)
        Me.Labelten03.Name = "Labelten03"
        Me.Labelten03.Size = New System.Drawing.Size(20, 12)
        Me.Labelten03.TabIndex = 479
        Me.Labelten03.Text = "99"
        Me.Labelten03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelten02
        '
        Me.Labelten02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelten02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelten02.Location = New System.Drawing.Point(724, 682)
        Me.Labelten02.Name = "Labelten02"
        Me.Labelten02.Size = New System.Drawing.Size(20, 12)
        Me.Labelten02.TabIndex = 478
        Me.Labelten02.Text = "99"
        Me.Labelten02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelten01
        '
        Me.Labelten01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelten01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelten01.Location = New System.Drawing.Point(704, 668)
        Me.Labelten01.Name = "Labelten01"
        Me.Labelten01.Size = New System.Drawing.Size(20, 12)
        Me.Labelten01.TabIndex = 477
        Me.Labelten01.Text = "99"
        Me.Labelten01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelichi03
        '
        Me.Labelichi03.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelichi03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelichi03.Location = New System.Drawing.Point(576, 696)
        Me.Labelichi03.Name = "Labelichi03"
        Me.Labelichi03.Size = New System.Drawing.Size(44, 12)
        Me.Labelichi03.TabIndex = 476
        Me.Labelichi03.Text = "ccccc"
        Me.Labelichi03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelichi02
        '
        Me.Labelichi02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelichi02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelichi02.Location = New System.Drawing.Point(576, 682)
        Me.Labelichi02.Name = "Labelichi02"
        Me.Labelichi02.Size = New System.Drawing.Size(44, 12)
        Me.Labelichi02.TabIndex = 475
        Me.Labelichi02.Text = "bbbbb"
        Me.Labelichi02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelichi01
        '
        Me.Labelichi01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelichi01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelichi01.Location = New System.Drawing.Point(576, 668)
        Me.Labelichi01.Name = "Labelichi01"
        Me.Labelichi01.Size = New System.Drawing.Size(44, 12)
        Me.Labelichi01.TabIndex = 474
        Me.Labelichi01.Text = "11111"
        Me.Labelichi01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(764, 666)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(6, 1)
        Me.Panel18.TabIndex = 473
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Location = New System.Drawing.Point(764, 706)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(6, 1)
        Me.Panel19.TabIndex = 472
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Location = New System.Drawing.Point(696, 706)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(6, 1)
        Me.Panel20.TabIndex = 471
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.Location = New System.Drawing.Point(696, 666)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(6, 1)
        Me.Panel21.TabIndex = 470
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Location = New System.Drawing.Point(768, 666)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1, 40)
        Me.Panel22.TabIndex = 469
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.Location = New System.Drawing.Point(696, 666)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1, 40)
        Me.Panel23.TabIndex = 468
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Black
        Me.Panel24.Location = New System.Drawing.Point(618, 666)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(6, 1)
        Me.Panel24.TabIndex = 467
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Black
        Me.Panel25.Location = New System.Drawing.Point(620, 706)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(6, 1)
        Me.Panel25.TabIndex = 466
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Black
        Me.Panel26.Location = New System.Drawing.Point(568, 706)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(6, 1)
        Me.Panel26.TabIndex = 465
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Black
        Me.Panel27.Location = New System.Drawing.Point(568, 666)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(6, 1)
        Me.Panel27.TabIndex = 464
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Black
        Me.Panel28.Location = New System.Drawing.Point(624, 666)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(1, 40)
        Me.Panel28.TabIndex = 463
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Black
        Me.Panel29.Location = New System.Drawing.Point(568, 666)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(1, 40)
        Me.Panel29.TabIndex = 462
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(840, 670)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(177, 58)
        Me.Label156.TabIndex = 461
        Me.Label156.Text = "の三次元多変量t分布に従う"
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(772, 670)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(48, 16)
        Me.Label157.TabIndex = 460
        Me.Label157.Text = "自由度"
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(631, 670)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(63, 41)
        Me.Label158.TabIndex = 459
        Me.Label158.Text = "尺度行列"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(490, 670)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(78, 38)
        Me.Label159.TabIndex = 458
        Me.Label159.Text = "位置ベクトル"
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(492, 650)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(386, 14)
        Me.Label160.TabIndex = 457
        Me.Label160.Text = "①´②´③´の平均ベクトルの事前分布は、"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(122, 152)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(264, 12)
        Me.Label54.TabIndex = 481
        Me.Label54.Text = "↓表示させたいグラフ曲線をチェックしてください↓"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(424, 88)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 8)
        Me.Label69.TabIndex = 482
        Me.Label69.Text = "01"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(336, 100)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 8)
        Me.Label81.TabIndex = 483
        Me.Label81.Text = "02"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(244, 100)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 8)
        Me.Label89.TabIndex = 484
        Me.Label89.Text = "02"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(182, 112)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(14, 8)
        Me.Label94.TabIndex = 485
        Me.Label94.Text = "03"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(400, 100)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 8)
        Me.Label97.TabIndex = 486
        Me.Label97.Text = "03"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(156, 92)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(8, 8)
        Me.Label108.TabIndex = 487
        Me.Label108.Text = "2"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(312, 92)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(8, 8)
        Me.Label111.TabIndex = 488
        Me.Label111.Text = "2"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(320, 108)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(8, 8)
        Me.Label112.TabIndex = 489
        Me.Label112.Text = "2"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(304, 100)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(8, 8)
        Me.Label114.TabIndex = 490
        Me.Label114.Text = "0"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(252, 128)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(8, 8)
        Me.Label116.TabIndex = 491
        Me.Label116.Text = "0"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(168, 126)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(8, 8)
        Me.Label117.TabIndex = 493
        Me.Label117.Text = "0"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(316, 116)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(8, 8)
        Me.Label142.TabIndex = 492
        Me.Label142.Text = "0"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(152, 116)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(8, 8)
        Me.Label143.TabIndex = 495
        Me.Label143.Text = "0"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(150, 100)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(8, 8)
        Me.Label144.TabIndex = 494
        Me.Label144.Text = "0"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 496
        Me.Button1.Text = "初期表示"
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label146.Location = New System.Drawing.Point(708, 694)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(8, 16)
        Me.Label146.TabIndex = 498
        Me.Label146.Text = "0"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label147.Location = New System.Drawing.Point(752, 668)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(8, 16)
        Me.Label147.TabIndex = 499
        Me.Label147.Text = "0"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label150.Location = New System.Drawing.Point(708, 630)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(8, 16)
        Me.Label150.TabIndex = 500
        Me.Label150.Text = "0"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label151.Location = New System.Drawing.Point(752, 604)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(8, 12)
        Me.Label151.TabIndex = 501
        Me.Label151.Text = "0"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(648, 8)
        Me.HScrollBar1.Maximum = 909
        Me.HScrollBar1.Minimum = -900
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar1.TabIndex = 503
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(544, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 502
        Me.Label39.Text = "グラフ横軸をずらす"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(636, 465)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(12, 8)
        Me.Label40.TabIndex = 504
        Me.Label40.Text = "2"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(763, 465)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(12, 8)
        Me.Label41.TabIndex = 505
        Me.Label41.Text = "2"
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 506
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(198, 581)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(16, 6)
        Me.Label145.TabIndex = 507
        Me.Label145.Text = "―"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(198, 544)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(16, 6)
        Me.Label152.TabIndex = 508
        Me.Label152.Text = "―"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(198, 508)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 6)
        Me.Label153.TabIndex = 509
        Me.Label153.Text = "―"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(750, 280)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 510
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 140)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 511
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'LabelTEIGI
        '
        Me.LabelTEIGI.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTEIGI.Location = New System.Drawing.Point(13, 251)
        Me.LabelTEIGI.Name = "LabelTEIGI"
        Me.LabelTEIGI.Size = New System.Drawing.Size(472, 55)
        Me.LabelTEIGI.TabIndex = 512
        Me.LabelTEIGI.Text = resources.GetString("LabelTEIGI.Text")
        Me.LabelTEIGI.Visible = False
        '
        'PanelBar
        '
        Me.PanelBar.BackColor = System.Drawing.Color.Black
        Me.PanelBar.ForeColor = System.Drawing.Color.Black
        Me.PanelBar.Location = New System.Drawing.Point(104, 291)
        Me.PanelBar.Name = "PanelBar"
        Me.PanelBar.Size = New System.Drawing.Size(10, 1)
        Me.PanelBar.TabIndex = 534
        Me.PanelBar.Visible = False
        '
        'Form9
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1019, 721)
        Me.Controls.Add(Me.PanelBar)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.LabelmaeHeikin3)
        Me.Controls.Add(Me.LabelmaeHeikin2)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.Labelkansokuheikin3)
        Me.Controls.Add(Me.Labelkansokuheikin2)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.LabelTEIGI)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Labelten03)
        Me.Controls.Add(Me.Labelten02)
        Me.Controls.Add(Me.Labelten01)
        Me.Controls.Add(Me.Labelichi03)
        Me.Controls.Add(Me.Labelichi02)
        Me.Controls.Add(Me.Labelichi01)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Labelten3)
        Me.Controls.Add(Me.Labelten2)
        Me.Controls.Add(Me.Labelten1)
        Me.Controls.Add(Me.Labelichi3)
        Me.Controls.Add(Me.Labelichi2)
        Me.Controls.Add(Me.Labelichi1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Labelbunsan03)
        Me.Controls.Add(Me.Labeljiyudo03)
        Me.Controls.Add(Me.Labelheikin03)
        Me.Controls.Add(Me.Labelbunsan02)
        Me.Controls.Add(Me.Labeljiyudo02)
        Me.Controls.Add(Me.Labelheikin02)
        Me.Controls.Add(Me.Labelbunsan01)
        Me.Controls.Add(Me.Labeljiyudo01)
        Me.Controls.Add(Me.Labelheikin01)
        Me.Controls.Add(Me.Labelbunsan3)
        Me.Controls.Add(Me.Labeljiyudo3)
        Me.Controls.Add(Me.Labelheikin3)
        Me.Controls.Add(Me.Labelbunsan2)
        Me.Controls.Add(Me.Labeljiyudo2)
        Me.Controls.Add(Me.Labelheikin2)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Labelbunsan1)
        Me.Controls.Add(Me.Labeljiyudo1)
        Me.Controls.Add(Me.Labelheikin1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Labelpost3)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.probValue3)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.Labelpost2)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label205)
        Me.Controls.Add(Me.probValue2)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.LabelmaeJ)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Labelmaeshaku)
        Me.Controls.Add(Me.maeshakuBar)
        Me.Controls.Add(Me.kansokuheikinBar3)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Labelheihouwa3)
        Me.Controls.Add(Me.heihouwaBar3)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.NumericUpDown03)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.maeHeikinBar3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label300b)
        Me.Controls.Add(Me.Label300a)
        Me.Controls.Add(Me.LabelBB)
        Me.Controls.Add(Me.LabelAA)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.LabelmaeKakushin2)
        Me.Controls.Add(Me.LabelmaeKakushin)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Labelheihouwa2)
        Me.Controls.Add(Me.heihouwaBar2)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.NumericUpDown02)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Labelpost)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.probValue)
        Me.Controls.Add(Me.LabelKagen)
        Me.Controls.Add(Me.LabelJogen)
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
        Me.Controls.Add(Me.Labelheihouwa)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Labela)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown01)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.Label15)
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
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1035, 760)
        Me.Name = "Form9"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3つの正規母集団の分散が未知で、等しい場合、3つの正規母集団の平均を推測する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
