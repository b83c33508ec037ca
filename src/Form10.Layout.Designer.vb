Partial Class Form10
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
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
        Me.Labelkansokuheikin = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin = New System.Windows.Forms.Label()
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar()
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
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
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.switch = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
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
        Me.heihouwaBar.Location = New System.Drawing.Point(266, 560)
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
        Me.Label15.Location = New System.Drawing.Point(136, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(138, 432)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(44, 19)
        Me.NumericUpDown1.TabIndex = 58
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 87)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 57
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 29)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 56
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.5!)
        Me.Label8.Location = New System.Drawing.Point(134, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(365, 19)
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
        Me.yokoScaleBar.Location = New System.Drawing.Point(705, 400)
        Me.yokoScaleBar.Maximum = 7
        Me.yokoScaleBar.Name = "yokoScaleBar"
        Me.yokoScaleBar.Size = New System.Drawing.Size(272, 45)
        Me.yokoScaleBar.TabIndex = 69
        Me.yokoScaleBar.Value = 1
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelheihouwa.Location = New System.Drawing.Point(232, 560)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(40, 16)
        Me.Labelheihouwa.TabIndex = 73
        Me.Labelheihouwa.Text = "10"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(785, 600)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 16)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "（赤線）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(785, 568)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 16)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "（青線）"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(490, 600)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "母集団の分散の事後分布"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(490, 568)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 16)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "母集団の分散の事前分布"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(997, 600)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(997, 568)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 114
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(916, 600)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 113
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(916, 568)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 112
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(866, 600)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 111
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(866, 568)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "（"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(829, 568)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "："
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(624, 632)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(312, 16)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(584, 632)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "（Χ"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(600, 624)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 16)
        Me.Label28.TabIndex = 120
        Me.Label28.Text = "－２"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(849, 560)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 8)
        Me.Label29.TabIndex = 122
        Me.Label29.Text = "－２"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(837, 568)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "Χ"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(849, 592)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 8)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "－２"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(837, 600)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "Χ"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(829, 600)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 16)
        Me.Label31.TabIndex = 123
        Me.Label31.Text = "："
        '
        'LabelMaeJiyudo
        '
        Me.LabelMaeJiyudo.Location = New System.Drawing.Point(890, 568)
        Me.LabelMaeJiyudo.Name = "LabelMaeJiyudo"
        Me.LabelMaeJiyudo.Size = New System.Drawing.Size(24, 16)
        Me.LabelMaeJiyudo.TabIndex = 133
        Me.LabelMaeJiyudo.Text = "1"
        Me.LabelMaeJiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMaeshaku
        '
        Me.LabelMaeshaku.Location = New System.Drawing.Point(932, 569)
        Me.LabelMaeshaku.Name = "LabelMaeshaku"
        Me.LabelMaeshaku.Size = New System.Drawing.Size(64, 24)
        Me.LabelMaeshaku.TabIndex = 134
        Me.LabelMaeshaku.Text = "0"
        Me.LabelMaeshaku.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelJigojiyudo
        '
        Me.LabelJigojiyudo.Location = New System.Drawing.Point(890, 600)
        Me.LabelJigojiyudo.Name = "LabelJigojiyudo"
        Me.LabelJigojiyudo.Size = New System.Drawing.Size(24, 16)
        Me.LabelJigojiyudo.TabIndex = 135
        Me.LabelJigojiyudo.Text = "1"
        Me.LabelJigojiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigoshaku
        '
        Me.LabelJigoshaku.Location = New System.Drawing.Point(932, 602)
        Me.LabelJigoshaku.Name = "LabelJigoshaku"
        Me.LabelJigoshaku.Size = New System.Drawing.Size(64, 24)
        Me.LabelJigoshaku.TabIndex = 136
        Me.LabelJigoshaku.Text = "0"
        Me.LabelJigoshaku.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(504, 408)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(201, 23)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "グラフ横軸のスケールを変える"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(713, 432)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "1"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(753, 432)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(785, 432)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 140
        Me.Label39.Text = "10"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(817, 432)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 141
        Me.Label40.Text = "20"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(849, 432)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 142
        Me.Label41.Text = "50"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(881, 432)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 143
        Me.Label42.Text = "100"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(499, 304)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(36, 14)
        Me.Label44.TabIndex = 160
        Me.Label44.Text = "0"
        '
        'ChuiLabel
        '
        Me.ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChuiLabel.ForeColor = System.Drawing.Color.Red
        Me.ChuiLabel.Location = New System.Drawing.Point(500, 376)
        Me.ChuiLabel.Name = "ChuiLabel"
        Me.ChuiLabel.Size = New System.Drawing.Size(499, 16)
        Me.ChuiLabel.TabIndex = 161
        Me.ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
        Me.ChuiLabel.Visible = False
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(607, 320)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 163
        Me.TrackBarJogen.TickFrequency = 5
        '
        'LabelSaidai
        '
        Me.LabelSaidai.Location = New System.Drawing.Point(976, 304)
        Me.LabelSaidai.Name = "LabelSaidai"
        Me.LabelSaidai.Size = New System.Drawing.Size(32, 16)
        Me.LabelSaidai.TabIndex = 164
        Me.LabelSaidai.Text = "1"
        Me.LabelSaidai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelHanbun
        '
        Me.LabelHanbun.Location = New System.Drawing.Point(732, 304)
        Me.LabelHanbun.Name = "LabelHanbun"
        Me.LabelHanbun.Size = New System.Drawing.Size(40, 16)
        Me.LabelHanbun.TabIndex = 165
        Me.LabelHanbun.Text = "0.5"
        Me.LabelHanbun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(760, 504)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(168, 18)
        Me.Label53.TabIndex = 216
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(712, 504)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(48, 18)
        Me.Label203.TabIndex = 215
        Me.Label203.Text = "0"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(688, 504)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 18)
        Me.Label55.TabIndex = 214
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(664, 504)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(24, 18)
        Me.Label202.TabIndex = 213
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPost
        '
        Me.LabelPost.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPost.Location = New System.Drawing.Point(928, 504)
        Me.LabelPost.Name = "LabelPost"
        Me.LabelPost.Size = New System.Drawing.Size(72, 17)
        Me.LabelPost.TabIndex = 212
        Me.LabelPost.Text = "0"
        Me.LabelPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(760, 472)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(168, 18)
        Me.Label46.TabIndex = 210
        Me.Label46.Text = "の範囲で存在する確率≒"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(712, 472)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(48, 18)
        Me.Label201.TabIndex = 209
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(688, 472)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 18)
        Me.Label48.TabIndex = 208
        Me.Label48.Text = "と"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(664, 472)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(24, 18)
        Me.Label200.TabIndex = 207
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(928, 472)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(72, 17)
        Me.probValue.TabIndex = 206
        Me.probValue.Text = "0"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(512, 504)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(152, 23)
        Me.Label58.TabIndex = 205
        Me.Label58.Text = "事後分布の分散σ　が"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(512, 472)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 23)
        Me.Label59.TabIndex = 204
        Me.Label59.Text = "事前分布の分散σ　が"
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(575, 328)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(32, 16)
        Me.LabelJogen.TabIndex = 219
        Me.LabelJogen.Text = "0"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(502, 328)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(76, 16)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "範囲上限"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(238, 432)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin.TabIndex = 242
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(238, 176)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin.TabIndex = 240
        Me.LabelmaeHeikin.Text = "0"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(276, 176)
        Me.maeHeikinBar.Maximum = 1000
        Me.maeHeikinBar.Minimum = -1000
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(220, 45)
        Me.maeHeikinBar.TabIndex = 236
        Me.maeHeikinBar.TickFrequency = 40
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(276, 432)
        Me.kansokuheikinBar.Maximum = 1000
        Me.kansokuheikinBar.Minimum = -1000
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(220, 45)
        Me.kansokuheikinBar.TabIndex = 230
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(913, 432)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 250
        Me.Label32.Text = "500"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(632, 464)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(8, 12)
        Me.Label34.TabIndex = 252
        Me.Label34.Text = "２"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(632, 496)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 12)
        Me.Label35.TabIndex = 253
        Me.Label35.Text = "２"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(227, 449)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 8)
        Me.Label93.TabIndex = 424
        Me.Label93.Text = "1"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(226, 484)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(16, 8)
        Me.Label91.TabIndex = 425
        Me.Label91.Text = "2"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(226, 518)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 8)
        Me.Label76.TabIndex = 427
        Me.Label76.Text = "3"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(184, 506)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 16)
        Me.Label33.TabIndex = 429
        Me.Label33.Text = "平均x"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(184, 469)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 16)
        Me.Label45.TabIndex = 428
        Me.Label45.Text = "平均x"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(184, 435)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(48, 16)
        Me.Label80.TabIndex = 426
        Me.Label80.Text = "平均x"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(224, 230)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 8)
        Me.Label66.TabIndex = 371
        Me.Label66.Text = "02"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(224, 189)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 8)
        Me.Label67.TabIndex = 387
        Me.Label67.Text = "01"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(173, 217)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(66, 16)
        Me.Label68.TabIndex = 423
        Me.Label68.Text = "平均μ"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(173, 177)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(66, 16)
        Me.Label69.TabIndex = 422
        Me.Label69.Text = "平均μ"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(224, 270)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 8)
        Me.Label99.TabIndex = 409
        Me.Label99.Text = "03"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(173, 258)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(66, 16)
        Me.Label70.TabIndex = 421
        Me.Label70.Text = "平均μ"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelmaeHeikin3
        '
        Me.LabelmaeHeikin3.Location = New System.Drawing.Point(238, 256)
        Me.LabelmaeHeikin3.Name = "LabelmaeHeikin3"
        Me.LabelmaeHeikin3.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin3.TabIndex = 408
        Me.LabelmaeHeikin3.Text = "0 "
        Me.LabelmaeHeikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(8, 248)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(122, 16)
        Me.Label103.TabIndex = 410
        Me.Label103.Text = "事前正規分布　"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(8, 496)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(126, 16)
        Me.Label90.TabIndex = 407
        Me.Label90.Text = "③の観測値の"
        '
        'Labelkansokuheikin3
        '
        Me.Labelkansokuheikin3.Location = New System.Drawing.Point(238, 504)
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
        Me.kansokuheikinBar3.Location = New System.Drawing.Point(276, 504)
        Me.kansokuheikinBar3.Maximum = 1000
        Me.kansokuheikinBar3.Minimum = -1000
        Me.kansokuheikinBar3.Name = "kansokuheikinBar3"
        Me.kansokuheikinBar3.Size = New System.Drawing.Size(220, 45)
        Me.kansokuheikinBar3.TabIndex = 405
        Me.kansokuheikinBar3.TickFrequency = 40
        Me.kansokuheikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(207, 632)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 8)
        Me.Label85.TabIndex = 404
        Me.Label85.Text = "3"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(210, 622)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 8)
        Me.Label86.TabIndex = 403
        Me.Label86.Text = "2"
        '
        'Labelheihouwa3
        '
        Me.Labelheihouwa3.Location = New System.Drawing.Point(232, 624)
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
        Me.heihouwaBar3.Location = New System.Drawing.Point(266, 624)
        Me.heihouwaBar3.Maximum = 1000
        Me.heihouwaBar3.Minimum = 1
        Me.heihouwaBar3.Name = "heihouwaBar3"
        Me.heihouwaBar3.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar3.TabIndex = 401
        Me.heihouwaBar3.TickFrequency = 100
        Me.heihouwaBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar3.Value = 10
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(8, 616)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(200, 28)
        Me.Label88.TabIndex = 400
        Me.Label88.Text = "③の観測値の偏差平方和S     "
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(120, 521)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 8)
        Me.Label75.TabIndex = 398
        Me.Label75.Text = "3"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown3.Location = New System.Drawing.Point(138, 504)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(44, 19)
        Me.NumericUpDown3.TabIndex = 397
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(8, 512)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(130, 16)
        Me.Label79.TabIndex = 399
        Me.Label79.Text = "           標本数ｎ"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(104, 272)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 8)
        Me.Label77.TabIndex = 396
        Me.Label77.Text = "03"
        '
        'NumericUpDown03
        '
        Me.NumericUpDown03.BackColor = System.Drawing.Color.White
        Me.NumericUpDown03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown03.Location = New System.Drawing.Point(130, 256)
        Me.NumericUpDown03.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown03.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown03.Name = "NumericUpDown03"
        Me.NumericUpDown03.ReadOnly = True
        Me.NumericUpDown03.Size = New System.Drawing.Size(44, 19)
        Me.NumericUpDown03.TabIndex = 395
        Me.NumericUpDown03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown03.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(8, 264)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(122, 16)
        Me.Label78.TabIndex = 394
        Me.Label78.Text = "③´の標本数ｎ"
        '
        'maeHeikinBar3
        '
        Me.maeHeikinBar3.AutoSize = False
        Me.maeHeikinBar3.LargeChange = 1
        Me.maeHeikinBar3.Location = New System.Drawing.Point(276, 256)
        Me.maeHeikinBar3.Maximum = 1000
        Me.maeHeikinBar3.Minimum = -1000
        Me.maeHeikinBar3.Name = "maeHeikinBar3"
        Me.maeHeikinBar3.Size = New System.Drawing.Size(220, 45)
        Me.maeHeikinBar3.TabIndex = 393
        Me.maeHeikinBar3.TickFrequency = 40
        Me.maeHeikinBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(8, 464)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(126, 16)
        Me.Label81.TabIndex = 392
        Me.Label81.Text = "②の観測値の"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(8, 424)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(126, 16)
        Me.Label87.TabIndex = 391
        Me.Label87.Text = "①の観測値の"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(8, 168)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(122, 16)
        Me.Label89.TabIndex = 386
        Me.Label89.Text = "事前正規分布"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(207, 600)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 8)
        Me.Label92.TabIndex = 385
        Me.Label92.Text = "2"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(208, 568)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(16, 8)
        Me.Label94.TabIndex = 384
        Me.Label94.Text = "1"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(120, 488)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(16, 8)
        Me.Label95.TabIndex = 383
        Me.Label95.Text = "2"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(119, 449)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(16, 8)
        Me.Label96.TabIndex = 382
        Me.Label96.Text = "1"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(210, 592)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 8)
        Me.Label97.TabIndex = 381
        Me.Label97.Text = "2"
        '
        'Labelheihouwa2
        '
        Me.Labelheihouwa2.Location = New System.Drawing.Point(232, 592)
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
        Me.heihouwaBar2.Location = New System.Drawing.Point(266, 592)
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
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(8, 584)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(200, 28)
        Me.Label98.TabIndex = 378
        Me.Label98.Text = "②の観測値の偏差平方和S     "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(238, 472)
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
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(276, 464)
        Me.kansokuheikinBar2.Maximum = 1000
        Me.kansokuheikinBar2.Minimum = -1000
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(220, 45)
        Me.kansokuheikinBar2.TabIndex = 376
        Me.kansokuheikinBar2.TickFrequency = 40
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(138, 466)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(44, 19)
        Me.NumericUpDown2.TabIndex = 375
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(104, 232)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 8)
        Me.Label100.TabIndex = 374
        Me.Label100.Text = "02"
        '
        'NumericUpDown02
        '
        Me.NumericUpDown02.BackColor = System.Drawing.Color.White
        Me.NumericUpDown02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown02.Location = New System.Drawing.Point(130, 216)
        Me.NumericUpDown02.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown02.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown02.Name = "NumericUpDown02"
        Me.NumericUpDown02.ReadOnly = True
        Me.NumericUpDown02.Size = New System.Drawing.Size(44, 19)
        Me.NumericUpDown02.TabIndex = 373
        Me.NumericUpDown02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown02.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(8, 224)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(122, 16)
        Me.Label101.TabIndex = 372
        Me.Label101.Text = "②´の標本数ｎ"
        '
        'LabelmaeHeikin2
        '
        Me.LabelmaeHeikin2.Location = New System.Drawing.Point(238, 216)
        Me.LabelmaeHeikin2.Name = "LabelmaeHeikin2"
        Me.LabelmaeHeikin2.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin2.TabIndex = 368
        Me.LabelmaeHeikin2.Text = "0 "
        Me.LabelmaeHeikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(210, 560)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 8)
        Me.Label105.TabIndex = 366
        Me.Label105.Text = "2"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(104, 192)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 8)
        Me.Label106.TabIndex = 365
        Me.Label106.Text = "01"
        '
        'NumericUpDown01
        '
        Me.NumericUpDown01.BackColor = System.Drawing.Color.White
        Me.NumericUpDown01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown01.Location = New System.Drawing.Point(130, 176)
        Me.NumericUpDown01.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.NumericUpDown01.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown01.Name = "NumericUpDown01"
        Me.NumericUpDown01.ReadOnly = True
        Me.NumericUpDown01.Size = New System.Drawing.Size(44, 19)
        Me.NumericUpDown01.TabIndex = 362
        Me.NumericUpDown01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown01.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'maeHeikinBar2
        '
        Me.maeHeikinBar2.AutoSize = False
        Me.maeHeikinBar2.LargeChange = 1
        Me.maeHeikinBar2.Location = New System.Drawing.Point(276, 216)
        Me.maeHeikinBar2.Maximum = 1000
        Me.maeHeikinBar2.Minimum = -1000
        Me.maeHeikinBar2.Name = "maeHeikinBar2"
        Me.maeHeikinBar2.Size = New System.Drawing.Size(220, 45)
        Me.maeHeikinBar2.TabIndex = 359
        Me.maeHeikinBar2.TickFrequency = 40
        Me.maeHeikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(8, 184)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(122, 16)
        Me.Label107.TabIndex = 358
        Me.Label107.Text = "①´の標本数ｎ"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(8, 208)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(122, 16)
        Me.Label108.TabIndex = 388
        Me.Label108.Text = "事前正規分布　"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(8, 440)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(130, 16)
        Me.Label109.TabIndex = 389
        Me.Label109.Text = "           標本数ｎ"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(8, 480)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(130, 16)
        Me.Label110.TabIndex = 390
        Me.Label110.Text = "           標本数ｎ"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(8, 554)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(200, 28)
        Me.Label111.TabIndex = 357
        Me.Label111.Text = "①の観測値の偏差平方和S     "
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(205, 384)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 8)
        Me.Label19.TabIndex = 444
        Me.Label19.Text = "03"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(208, 374)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 8)
        Me.Label43.TabIndex = 443
        Me.Label43.Text = "2"
        '
        'Labelmaeheihouwa3
        '
        Me.Labelmaeheihouwa3.Location = New System.Drawing.Point(232, 376)
        Me.Labelmaeheihouwa3.Name = "Labelmaeheihouwa3"
        Me.Labelmaeheihouwa3.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeheihouwa3.TabIndex = 442
        Me.Labelmaeheihouwa3.Text = "10"
        Me.Labelmaeheihouwa3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar3
        '
        Me.maebunsanBar3.AutoSize = False
        Me.maebunsanBar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maebunsanBar3.LargeChange = 1
        Me.maebunsanBar3.Location = New System.Drawing.Point(266, 376)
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
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(8, 368)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(200, 28)
        Me.Label50.TabIndex = 440
        Me.Label50.Text = "③´の観測値の偏差平方和S   "
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(205, 352)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 8)
        Me.Label56.TabIndex = 439
        Me.Label56.Text = "02"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(206, 321)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 8)
        Me.Label60.TabIndex = 438
        Me.Label60.Text = "01"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(208, 344)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 8)
        Me.Label61.TabIndex = 437
        Me.Label61.Text = "2"
        '
        'Labelmaeheihouwa2
        '
        Me.Labelmaeheihouwa2.Location = New System.Drawing.Point(232, 344)
        Me.Labelmaeheihouwa2.Name = "Labelmaeheihouwa2"
        Me.Labelmaeheihouwa2.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeheihouwa2.TabIndex = 436
        Me.Labelmaeheihouwa2.Text = "10"
        Me.Labelmaeheihouwa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar2
        '
        Me.maebunsanBar2.AutoSize = False
        Me.maebunsanBar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maebunsanBar2.LargeChange = 1
        Me.maebunsanBar2.Location = New System.Drawing.Point(266, 344)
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
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(8, 336)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(200, 28)
        Me.Label64.TabIndex = 434
        Me.Label64.Text = "②´の観測値の偏差平方和S   "
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(208, 312)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 8)
        Me.Label65.TabIndex = 433
        Me.Label65.Text = "2"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(8, 306)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(200, 28)
        Me.Label74.TabIndex = 432
        Me.Label74.Text = "①´の観測値の偏差平方和S   "
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelmaeheihouwa
        '
        Me.Labelmaeheihouwa.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelmaeheihouwa.Location = New System.Drawing.Point(232, 312)
        Me.Labelmaeheihouwa.Name = "Labelmaeheihouwa"
        Me.Labelmaeheihouwa.Size = New System.Drawing.Size(40, 16)
        Me.Labelmaeheihouwa.TabIndex = 431
        Me.Labelmaeheihouwa.Text = "10"
        Me.Labelmaeheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maebunsanBar
        '
        Me.maebunsanBar.AutoSize = False
        Me.maebunsanBar.LargeChange = 1
        Me.maebunsanBar.Location = New System.Drawing.Point(266, 312)
        Me.maebunsanBar.Maximum = 1000
        Me.maebunsanBar.Minimum = 1
        Me.maebunsanBar.Name = "maebunsanBar"
        Me.maebunsanBar.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar.TabIndex = 430
        Me.maebunsanBar.TickFrequency = 100
        Me.maebunsanBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar.Value = 10
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(953, 432)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 16)
        Me.Label17.TabIndex = 445
        Me.Label17.Text = "1000"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(464, 110)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(8, 8)
        Me.Label143.TabIndex = 512
        Me.Label143.Text = "0"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(276, 109)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(8, 8)
        Me.Label144.TabIndex = 511
        Me.Label144.Text = "0"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(152, 96)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(8, 8)
        Me.Label117.TabIndex = 510
        Me.Label117.Text = "0"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(296, 136)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(8, 8)
        Me.Label142.TabIndex = 509
        Me.Label142.Text = "0"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(208, 120)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(8, 8)
        Me.Label116.TabIndex = 508
        Me.Label116.Text = "0"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(330, 136)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(14, 8)
        Me.Label114.TabIndex = 507
        Me.Label114.Text = "01"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(360, 136)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(14, 8)
        Me.Label112.TabIndex = 506
        Me.Label112.Text = "02"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(386, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 8)
        Me.Label9.TabIndex = 505
        Me.Label9.Text = "03"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(281, 103)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 8)
        Me.Label10.TabIndex = 504
        Me.Label10.Text = "2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(144, 109)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 8)
        Me.Label11.TabIndex = 503
        Me.Label11.Text = "03"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(400, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 8)
        Me.Label12.TabIndex = 502
        Me.Label12.Text = "03"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(240, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 8)
        Me.Label13.TabIndex = 501
        Me.Label13.Text = "02"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(336, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 8)
        Me.Label14.TabIndex = 500
        Me.Label14.Text = "02"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(424, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 8)
        Me.Label18.TabIndex = 499
        Me.Label18.Text = "01"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(152, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 8)
        Me.Label27.TabIndex = 497
        Me.Label27.Text = "2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(178, 96)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 8)
        Me.Label47.TabIndex = 496
        Me.Label47.Text = "01"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(136, 64)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(352, 109)
        Me.Label51.TabIndex = 498
        Me.Label51.Text = resources.GetString("Label51.Text")
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(180, 136)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 8)
        Me.Label52.TabIndex = 513
        Me.Label52.Text = "01"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(216, 136)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 8)
        Me.Label54.TabIndex = 514
        Me.Label54.Text = "02"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(254, 136)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(14, 8)
        Me.Label57.TabIndex = 515
        Me.Label57.Text = "03"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(184, 128)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(8, 8)
        Me.Label62.TabIndex = 516
        Me.Label62.Text = "2"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(224, 128)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(8, 8)
        Me.Label63.TabIndex = 517
        Me.Label63.Text = "2"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(256, 128)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(8, 8)
        Me.Label71.TabIndex = 518
        Me.Label71.Text = "2"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(152, 136)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(8, 8)
        Me.Label72.TabIndex = 519
        Me.Label72.Text = "0"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(304, 96)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(8, 8)
        Me.Label73.TabIndex = 520
        Me.Label73.Text = "0"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(304, 88)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(8, 8)
        Me.Label82.TabIndex = 521
        Me.Label82.Text = "2"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(464, 96)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(8, 8)
        Me.Label83.TabIndex = 522
        Me.Label83.Text = "0"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(464, 88)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(8, 8)
        Me.Label84.TabIndex = 523
        Me.Label84.Text = "2"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 524
        Me.Button5.Text = "初期表示"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(680, 16)
        Me.HScrollBar2.Maximum = 909
        Me.HScrollBar2.Minimum = -900
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar2.TabIndex = 526
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(500, 16)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(172, 16)
        Me.Label102.TabIndex = 525
        Me.Label102.Text = "平均の選択範囲をずらす"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 527
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(214, 427)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 6)
        Me.Label104.TabIndex = 528
        Me.Label104.Text = "―"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(214, 459)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 6)
        Me.Label113.TabIndex = 529
        Me.Label113.Text = "―"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(215, 500)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(16, 6)
        Me.Label115.TabIndex = 530
        Me.Label115.Text = "―"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(750, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 531
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 141)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 532
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(198, 149)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 1)
        Me.Panel5.TabIndex = 533
        Me.Panel5.Visible = False
        '
        'Form10
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1019, 672)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.LabelmaeHeikin3)
        Me.Controls.Add(Me.LabelmaeHeikin2)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label17)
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
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Labelkansokuheikin3)
        Me.Controls.Add(Me.kansokuheikinBar3)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Labelheihouwa3)
        Me.Controls.Add(Me.heihouwaBar3)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.Label79)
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
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.NumericUpDown01)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.kansokuheikinBar)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1035, 920)
        Me.Name = "Form10"
        Me.ShowInTaskbar = False
        Me.Text = "3つの正規母集団の分散が未知で等しい場合、3つの正規母集団の分散を推測する"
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
