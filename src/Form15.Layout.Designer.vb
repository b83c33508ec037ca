Partial Class Form15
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
        Me.PanelJogen = New System.Windows.Forms.Panel
        Me.maeshakuBar2 = New System.Windows.Forms.TrackBar
        Me.maeshakuBar = New System.Windows.Forms.TrackBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonVer = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.yokoScaleBar = New System.Windows.Forms.TrackBar
        Me.Labelmaeshak = New System.Windows.Forms.Label
        Me.Labelmaeshak2 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelJigojiyudo1 = New System.Windows.Forms.Label
        Me.LabelJigoshaku1 = New System.Windows.Forms.Label
        Me.LabelJigojiyudo2 = New System.Windows.Forms.Label
        Me.LabelJigoshaku2 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.ChuiLabel = New System.Windows.Forms.Label
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar
        Me.LabelSaidai = New System.Windows.Forms.Label
        Me.LabelHanbun = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.LabelPost = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.probValue = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.LabelJogen = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.jizenpro2 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.jizenpro1 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Labelhehowa2 = New System.Windows.Forms.Label
        Me.Labelhehowa = New System.Windows.Forms.Label
        Me.heihouwaBar2 = New System.Windows.Forms.TrackBar
        Me.heihouwaBar = New System.Windows.Forms.TrackBar
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.LabeljizenShaku2 = New System.Windows.Forms.Label
        Me.LabeljizenJiyu2 = New System.Windows.Forms.Label
        Me.LabeljizenShaku1 = New System.Windows.Forms.Label
        Me.LabeljizenJiyu1 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.LabelmaeHeikin2 = New System.Windows.Forms.Label
        Me.LabelmaeHeikin = New System.Windows.Forms.Label
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar
        Me.maeHeikinBar2 = New System.Windows.Forms.TrackBar
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Labelkansokuheikin2 = New System.Windows.Forms.Label
        Me.kansokuheikinBar2 = New System.Windows.Forms.TrackBar
        Me.Labelkansokuheikin = New System.Windows.Forms.Label
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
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
        Me.Label116 = New System.Windows.Forms.Label
        Me.ButtonReSet = New System.Windows.Forms.Button
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Label119 = New System.Windows.Forms.Label
        Me.ButtonPO = New System.Windows.Forms.Button
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Panelmid = New System.Windows.Forms.Panel
        Me.switch = New System.Windows.Forms.Button
        CType(Me.maeshakuBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'maeshakuBar2
        '
        Me.maeshakuBar2.AutoSize = False
        Me.maeshakuBar2.LargeChange = 1
        Me.maeshakuBar2.Location = New System.Drawing.Point(223, 270)
        Me.maeshakuBar2.Maximum = 1000
        Me.maeshakuBar2.Minimum = 1
        Me.maeshakuBar2.Name = "maeshakuBar2"
        Me.maeshakuBar2.Size = New System.Drawing.Size(220, 45)
        Me.maeshakuBar2.TabIndex = 68
        Me.maeshakuBar2.TickFrequency = 100
        Me.maeshakuBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar2.Value = 1
        '
        'maeshakuBar
        '
        Me.maeshakuBar.AutoSize = False
        Me.maeshakuBar.LargeChange = 1
        Me.maeshakuBar.Location = New System.Drawing.Point(223, 220)
        Me.maeshakuBar.Maximum = 1000
        Me.maeshakuBar.Minimum = 1
        Me.maeshakuBar.Name = "maeshakuBar"
        Me.maeshakuBar.Size = New System.Drawing.Size(220, 45)
        Me.maeshakuBar.TabIndex = 66
        Me.maeshakuBar.TickFrequency = 40
        Me.maeshakuBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar.Value = 1
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 220)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(182, 45)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "自然共役事前分布のΛ　の対角要素λ"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 191)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(204, 21)
        Me.Label14.TabIndex = 62
        Me.Label14.Text = "自然共役事前分布の標本数n"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 268)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(182, 47)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "自然共役事前分布のΛ　の対角要素λ"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 320)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(194, 16)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "観測値標本数　ｎ"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(204, 320)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 58
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 122)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 57
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 70)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 56
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(140, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(292, 68)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "二変量正規母集団の事後分布の自然共役事前分布の平均ベクトル、サンプル数、分散共分散行列がそれぞれ(μ 　 、μ 　 )　、ｎ　 、Λ　である場合"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(140, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(300, 50)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "二変量正規母集団(確率変数x　、x　の平均ベクトル(μ　、μ　)、サンプル数ｎ、分散共分散行列Σ)についての事前情報が得られていない場合"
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
        Me.yokoScaleBar.Location = New System.Drawing.Point(706, 386)
        Me.yokoScaleBar.Maximum = 7
        Me.yokoScaleBar.Name = "yokoScaleBar"
        Me.yokoScaleBar.Size = New System.Drawing.Size(276, 45)
        Me.yokoScaleBar.TabIndex = 69
        '
        'Labelmaeshak
        '
        Me.Labelmaeshak.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelmaeshak.Location = New System.Drawing.Point(186, 220)
        Me.Labelmaeshak.Name = "Labelmaeshak"
        Me.Labelmaeshak.Size = New System.Drawing.Size(40, 24)
        Me.Labelmaeshak.TabIndex = 71
        Me.Labelmaeshak.Text = "0"
        Me.Labelmaeshak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelmaeshak2
        '
        Me.Labelmaeshak2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelmaeshak2.Location = New System.Drawing.Point(186, 272)
        Me.Labelmaeshak2.Name = "Labelmaeshak2"
        Me.Labelmaeshak2.Size = New System.Drawing.Size(40, 24)
        Me.Labelmaeshak2.TabIndex = 73
        Me.Labelmaeshak2.Text = "0"
        Me.Labelmaeshak2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(204, 196)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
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
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(712, 635)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "（青線）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(712, 609)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "（赤線）"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(538, 635)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(174, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "σ　　の事後分布"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(538, 609)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 16)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "σ　　の事後分布"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(936, 635)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(936, 609)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 114
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(866, 635)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(6, 16)
        Me.Label23.TabIndex = 113
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(866, 609)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(6, 16)
        Me.Label22.TabIndex = 112
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(824, 635)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 111
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(824, 609)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "（"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(776, 609)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "："
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(584, 663)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(398, 16)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(544, 663)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "（Χ"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(560, 659)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 12)
        Me.Label28.TabIndex = 120
        Me.Label28.Text = "－２"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(800, 601)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 122
        Me.Label29.Text = "－２"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(784, 609)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "Χ"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(800, 627)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "－２"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(784, 635)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "Χ"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(776, 635)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 16)
        Me.Label31.TabIndex = 123
        Me.Label31.Text = "："
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(284, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 8)
        Me.Label27.TabIndex = 126
        Me.Label27.Text = "01"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(424, 152)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(8, 8)
        Me.Label32.TabIndex = 127
        Me.Label32.Text = "0"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(330, 152)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 8)
        Me.Label33.TabIndex = 128
        Me.Label33.Text = "02"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(174, 204)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 8)
        Me.Label34.TabIndex = 129
        Me.Label34.Text = "0"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(562, 541)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 8)
        Me.Label35.TabIndex = 130
        Me.Label35.Text = "22"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(232, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 8)
        Me.Label12.TabIndex = 131
        Me.Label12.Text = "2"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(560, 517)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 8)
        Me.Label18.TabIndex = 132
        Me.Label18.Text = "11"
        '
        'LabelJigojiyudo1
        '
        Me.LabelJigojiyudo1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelJigojiyudo1.Location = New System.Drawing.Point(840, 609)
        Me.LabelJigojiyudo1.Name = "LabelJigojiyudo1"
        Me.LabelJigojiyudo1.Size = New System.Drawing.Size(24, 16)
        Me.LabelJigojiyudo1.TabIndex = 133
        Me.LabelJigojiyudo1.Text = "1"
        Me.LabelJigojiyudo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigoshaku1
        '
        Me.LabelJigoshaku1.Location = New System.Drawing.Point(876, 609)
        Me.LabelJigoshaku1.Name = "LabelJigoshaku1"
        Me.LabelJigoshaku1.Size = New System.Drawing.Size(60, 16)
        Me.LabelJigoshaku1.TabIndex = 134
        Me.LabelJigoshaku1.Text = "0"
        Me.LabelJigoshaku1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigojiyudo2
        '
        Me.LabelJigojiyudo2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelJigojiyudo2.Location = New System.Drawing.Point(840, 635)
        Me.LabelJigojiyudo2.Name = "LabelJigojiyudo2"
        Me.LabelJigojiyudo2.Size = New System.Drawing.Size(24, 16)
        Me.LabelJigojiyudo2.TabIndex = 135
        Me.LabelJigojiyudo2.Text = "2"
        Me.LabelJigojiyudo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigoshaku2
        '
        Me.LabelJigoshaku2.Location = New System.Drawing.Point(876, 635)
        Me.LabelJigoshaku2.Name = "LabelJigoshaku2"
        Me.LabelJigoshaku2.Size = New System.Drawing.Size(60, 16)
        Me.LabelJigoshaku2.TabIndex = 136
        Me.LabelJigoshaku2.Text = "0"
        Me.LabelJigoshaku2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(452, 388)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(260, 16)
        Me.Label36.TabIndex = 137
        Me.Label36.Text = "グラフ横軸のスケールを変える"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(713, 418)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "1"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(749, 418)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(781, 418)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 140
        Me.Label39.Text = "10"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(817, 418)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 141
        Me.Label40.Text = "20"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(853, 418)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 142
        Me.Label41.Text = "50"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(885, 418)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 143
        Me.Label42.Text = "100"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(925, 418)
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
        Me.ChuiLabel.Location = New System.Drawing.Point(528, 368)
        Me.ChuiLabel.Name = "ChuiLabel"
        Me.ChuiLabel.Size = New System.Drawing.Size(465, 16)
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
        Me.Label53.Location = New System.Drawing.Point(761, 529)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(182, 18)
        Me.Label53.TabIndex = 216
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(724, 529)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(40, 18)
        Me.Label203.TabIndex = 215
        Me.Label203.Text = "0"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(700, 529)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 18)
        Me.Label55.TabIndex = 214
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(680, 529)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(20, 18)
        Me.Label202.TabIndex = 213
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPost
        '
        Me.LabelPost.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPost.Location = New System.Drawing.Point(941, 529)
        Me.LabelPost.Name = "LabelPost"
        Me.LabelPost.Size = New System.Drawing.Size(50, 17)
        Me.LabelPost.TabIndex = 212
        Me.LabelPost.Text = "0"
        Me.LabelPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(761, 505)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(182, 18)
        Me.Label46.TabIndex = 210
        Me.Label46.Text = "の範囲で存在する確率≒"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(724, 505)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(40, 18)
        Me.Label201.TabIndex = 209
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(700, 505)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 18)
        Me.Label48.TabIndex = 208
        Me.Label48.Text = "と"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(680, 505)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(20, 18)
        Me.Label200.TabIndex = 207
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(941, 505)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(50, 17)
        Me.probValue.TabIndex = 206
        Me.probValue.Text = "0"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(450, 529)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(232, 20)
        Me.Label58.TabIndex = 205
        Me.Label58.Text = "σ　　の事後分布が"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(450, 505)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(232, 20)
        Me.Label59.TabIndex = 204
        Me.Label59.Text = "σ　　の事後分布が"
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
        Me.Label45.Location = New System.Drawing.Point(566, 527)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(8, 12)
        Me.Label45.TabIndex = 252
        Me.Label45.Text = "２"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(566, 503)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(8, 12)
        Me.Label47.TabIndex = 253
        Me.Label47.Text = "２"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(562, 467)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 12)
        Me.Label50.TabIndex = 267
        Me.Label50.Text = "11"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(561, 491)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 12)
        Me.Label51.TabIndex = 266
        Me.Label51.Text = "22"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(761, 481)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(182, 18)
        Me.Label52.TabIndex = 265
        Me.Label52.Text = "の範囲で存在する確率≒"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(724, 481)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 18)
        Me.Label54.TabIndex = 264
        Me.Label54.Text = "0"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(700, 481)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 18)
        Me.Label56.TabIndex = 263
        Me.Label56.Text = "と"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(680, 481)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 18)
        Me.Label57.TabIndex = 262
        Me.Label57.Text = "0"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'jizenpro2
        '
        Me.jizenpro2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.jizenpro2.Location = New System.Drawing.Point(941, 481)
        Me.jizenpro2.Name = "jizenpro2"
        Me.jizenpro2.Size = New System.Drawing.Size(50, 17)
        Me.jizenpro2.TabIndex = 261
        Me.jizenpro2.Text = "0"
        Me.jizenpro2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(761, 457)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(182, 18)
        Me.Label61.TabIndex = 260
        Me.Label61.Text = "の範囲で存在する確率≒"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(724, 457)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 18)
        Me.Label62.TabIndex = 259
        Me.Label62.Text = "0"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(700, 457)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 18)
        Me.Label63.TabIndex = 258
        Me.Label63.Text = "と"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(680, 457)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 18)
        Me.Label64.TabIndex = 257
        Me.Label64.Text = "0"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'jizenpro1
        '
        Me.jizenpro1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.jizenpro1.Location = New System.Drawing.Point(941, 457)
        Me.jizenpro1.Name = "jizenpro1"
        Me.jizenpro1.Size = New System.Drawing.Size(50, 17)
        Me.jizenpro1.TabIndex = 256
        Me.jizenpro1.Text = "0"
        Me.jizenpro1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(450, 481)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(232, 20)
        Me.Label66.TabIndex = 255
        Me.Label66.Text = "σ　　の事前分布が"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(450, 457)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(232, 20)
        Me.Label67.TabIndex = 254
        Me.Label67.Text = "σ　　の事前分布が"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(194, 79)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(8, 8)
        Me.Label68.TabIndex = 275
        Me.Label68.Text = "1"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(386, 152)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(12, 8)
        Me.Label69.TabIndex = 274
        Me.Label69.Text = "0"
        '
        'Labelhehowa2
        '
        Me.Labelhehowa2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelhehowa2.Location = New System.Drawing.Point(186, 394)
        Me.Labelhehowa2.Name = "Labelhehowa2"
        Me.Labelhehowa2.Size = New System.Drawing.Size(36, 24)
        Me.Labelhehowa2.TabIndex = 273
        Me.Labelhehowa2.Text = "0"
        Me.Labelhehowa2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelhehowa
        '
        Me.Labelhehowa.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelhehowa.Location = New System.Drawing.Point(186, 344)
        Me.Labelhehowa.Name = "Labelhehowa"
        Me.Labelhehowa.Size = New System.Drawing.Size(36, 24)
        Me.Labelhehowa.TabIndex = 272
        Me.Labelhehowa.Text = "0"
        Me.Labelhehowa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'heihouwaBar2
        '
        Me.heihouwaBar2.AutoSize = False
        Me.heihouwaBar2.LargeChange = 1
        Me.heihouwaBar2.Location = New System.Drawing.Point(223, 394)
        Me.heihouwaBar2.Maximum = 2000
        Me.heihouwaBar2.Minimum = 1
        Me.heihouwaBar2.Name = "heihouwaBar2"
        Me.heihouwaBar2.Size = New System.Drawing.Size(220, 45)
        Me.heihouwaBar2.TabIndex = 271
        Me.heihouwaBar2.TickFrequency = 100
        Me.heihouwaBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2.Value = 1
        '
        'heihouwaBar
        '
        Me.heihouwaBar.AutoSize = False
        Me.heihouwaBar.LargeChange = 1
        Me.heihouwaBar.Location = New System.Drawing.Point(223, 344)
        Me.heihouwaBar.Maximum = 2000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(220, 45)
        Me.heihouwaBar.TabIndex = 270
        Me.heihouwaBar.TickFrequency = 40
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 1
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(8, 348)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(176, 36)
        Me.Label72.TabIndex = 269
        Me.Label72.Text = "ｘ　の観測値の偏差平方和"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(8, 396)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(176, 38)
        Me.Label73.TabIndex = 268
        Me.Label73.Text = "ｘ　の観測値の偏差平方和"
        '
        'LabeljizenShaku2
        '
        Me.LabeljizenShaku2.Location = New System.Drawing.Point(876, 583)
        Me.LabeljizenShaku2.Name = "LabeljizenShaku2"
        Me.LabeljizenShaku2.Size = New System.Drawing.Size(60, 16)
        Me.LabeljizenShaku2.TabIndex = 295
        Me.LabeljizenShaku2.Text = "0"
        Me.LabeljizenShaku2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabeljizenJiyu2
        '
        Me.LabeljizenJiyu2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabeljizenJiyu2.Location = New System.Drawing.Point(840, 583)
        Me.LabeljizenJiyu2.Name = "LabeljizenJiyu2"
        Me.LabeljizenJiyu2.Size = New System.Drawing.Size(24, 16)
        Me.LabeljizenJiyu2.TabIndex = 294
        Me.LabeljizenJiyu2.Text = "2"
        Me.LabeljizenJiyu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabeljizenShaku1
        '
        Me.LabeljizenShaku1.Location = New System.Drawing.Point(876, 557)
        Me.LabeljizenShaku1.Name = "LabeljizenShaku1"
        Me.LabeljizenShaku1.Size = New System.Drawing.Size(60, 16)
        Me.LabeljizenShaku1.TabIndex = 293
        Me.LabeljizenShaku1.Text = "0"
        Me.LabeljizenShaku1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabeljizenJiyu1
        '
        Me.LabeljizenJiyu1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabeljizenJiyu1.Location = New System.Drawing.Point(840, 557)
        Me.LabeljizenJiyu1.Name = "LabeljizenJiyu1"
        Me.LabeljizenJiyu1.Size = New System.Drawing.Size(24, 16)
        Me.LabeljizenJiyu1.TabIndex = 292
        Me.LabeljizenJiyu1.Text = "1"
        Me.LabeljizenJiyu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(800, 575)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(24, 16)
        Me.Label74.TabIndex = 291
        Me.Label74.Text = "－２"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(784, 583)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 16)
        Me.Label75.TabIndex = 290
        Me.Label75.Text = "Χ"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(776, 583)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(8, 16)
        Me.Label76.TabIndex = 289
        Me.Label76.Text = "："
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(800, 549)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(24, 16)
        Me.Label77.TabIndex = 288
        Me.Label77.Text = "－２"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(784, 557)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 16)
        Me.Label78.TabIndex = 287
        Me.Label78.Text = "Χ"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(776, 557)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(8, 16)
        Me.Label79.TabIndex = 286
        Me.Label79.Text = "："
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(936, 583)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 16)
        Me.Label80.TabIndex = 285
        Me.Label80.Text = "）"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(936, 557)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 16)
        Me.Label81.TabIndex = 284
        Me.Label81.Text = "）"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(866, 583)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(6, 16)
        Me.Label82.TabIndex = 283
        Me.Label82.Text = "，"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(866, 557)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(6, 16)
        Me.Label83.TabIndex = 282
        Me.Label83.Text = "，"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(824, 583)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 16)
        Me.Label84.TabIndex = 281
        Me.Label84.Text = "（"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(824, 557)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 16)
        Me.Label85.TabIndex = 280
        Me.Label85.Text = "（"
        '
        'Label86
        '
        Me.Label86.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label86.Location = New System.Drawing.Point(712, 583)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(70, 16)
        Me.Label86.TabIndex = 279
        Me.Label86.Text = "（薄青線）"
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.Color.HotPink
        Me.Label87.Location = New System.Drawing.Point(714, 557)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(62, 16)
        Me.Label87.TabIndex = 278
        Me.Label87.Text = "（薄赤線）"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(538, 583)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(174, 16)
        Me.Label88.TabIndex = 277
        Me.Label88.Text = "σ　　の事前分布"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(538, 557)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(174, 16)
        Me.Label89.TabIndex = 276
        Me.Label89.Text = "σ　　の事前分布"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(53, 476)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 8)
        Me.Label17.TabIndex = 302
        Me.Label17.Text = "01"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 452)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 32)
        Me.Label19.TabIndex = 301
        Me.Label19.Text = "事前情報の平均ベクトルの要素μ"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(54, 530)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(16, 8)
        Me.Label70.TabIndex = 300
        Me.Label70.Text = "02"
        '
        'LabelmaeHeikin2
        '
        Me.LabelmaeHeikin2.Location = New System.Drawing.Point(186, 508)
        Me.LabelmaeHeikin2.Name = "LabelmaeHeikin2"
        Me.LabelmaeHeikin2.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin2.TabIndex = 299
        Me.LabelmaeHeikin2.Text = "0 "
        Me.LabelmaeHeikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(186, 460)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin.TabIndex = 298
        Me.LabelmaeHeikin.Text = "0"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(223, 460)
        Me.maeHeikinBar.Maximum = 3000
        Me.maeHeikinBar.Minimum = -1000
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(220, 45)
        Me.maeHeikinBar.TabIndex = 297
        Me.maeHeikinBar.TickFrequency = 40
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeHeikinBar2
        '
        Me.maeHeikinBar2.AutoSize = False
        Me.maeHeikinBar2.LargeChange = 1
        Me.maeHeikinBar2.Location = New System.Drawing.Point(223, 508)
        Me.maeHeikinBar2.Maximum = 3000
        Me.maeHeikinBar2.Minimum = -1000
        Me.maeHeikinBar2.Name = "maeHeikinBar2"
        Me.maeHeikinBar2.Size = New System.Drawing.Size(220, 45)
        Me.maeHeikinBar2.TabIndex = 296
        Me.maeHeikinBar2.TickFrequency = 40
        Me.maeHeikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(8, 508)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(170, 32)
        Me.Label71.TabIndex = 303
        Me.Label71.Text = "事前情報の平均ベクトルの要素μ"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(140, 624)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(16, 8)
        Me.Label90.TabIndex = 311
        Me.Label90.Text = "2"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(8, 614)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(180, 32)
        Me.Label91.TabIndex = 310
        Me.Label91.Text = "ｘ　の観測値の平均ｘ"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(140, 568)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 8)
        Me.Label92.TabIndex = 309
        Me.Label92.Text = "1"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(8, 558)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(180, 32)
        Me.Label93.TabIndex = 308
        Me.Label93.Text = "ｘ　の観測値の平均ｘ"
        '
        'Labelkansokuheikin2
        '
        Me.Labelkansokuheikin2.Location = New System.Drawing.Point(186, 614)
        Me.Labelkansokuheikin2.Name = "Labelkansokuheikin2"
        Me.Labelkansokuheikin2.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin2.TabIndex = 307
        Me.Labelkansokuheikin2.Text = "0"
        Me.Labelkansokuheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar2
        '
        Me.kansokuheikinBar2.AutoSize = False
        Me.kansokuheikinBar2.LargeChange = 1
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(223, 614)
        Me.kansokuheikinBar2.Maximum = 3000
        Me.kansokuheikinBar2.Minimum = -1000
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(220, 45)
        Me.kansokuheikinBar2.TabIndex = 306
        Me.kansokuheikinBar2.TickFrequency = 40
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(186, 566)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin.TabIndex = 305
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(223, 566)
        Me.kansokuheikinBar.Maximum = 3000
        Me.kansokuheikinBar.Minimum = -1000
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(220, 45)
        Me.kansokuheikinBar.TabIndex = 304
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(961, 418)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(32, 16)
        Me.Label94.TabIndex = 312
        Me.Label94.Text = "1000"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(155, 229)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(8, 8)
        Me.Label60.TabIndex = 313
        Me.Label60.Text = "0"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(155, 280)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(8, 8)
        Me.Label65.TabIndex = 314
        Me.Label65.Text = "0"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(84, 244)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(22, 8)
        Me.Label95.TabIndex = 315
        Me.Label95.Text = "011"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(83, 292)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(22, 8)
        Me.Label96.TabIndex = 316
        Me.Label96.Text = "022"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(20, 358)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(8, 8)
        Me.Label97.TabIndex = 317
        Me.Label97.Text = "1"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(20, 406)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(8, 8)
        Me.Label98.TabIndex = 318
        Me.Label98.Text = "2"
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(630, 645)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 8)
        Me.Label99.TabIndex = 319
        Me.Label99.Text = "22"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(631, 619)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 8)
        Me.Label100.TabIndex = 320
        Me.Label100.Text = "11"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(630, 593)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(22, 12)
        Me.Label101.TabIndex = 321
        Me.Label101.Text = "22"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(630, 567)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(22, 12)
        Me.Label102.TabIndex = 322
        Me.Label102.Text = "11"
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(636, 607)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(8, 12)
        Me.Label103.TabIndex = 323
        Me.Label103.Text = "２"
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(636, 632)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(8, 12)
        Me.Label104.TabIndex = 324
        Me.Label104.Text = "２"
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(566, 454)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(8, 12)
        Me.Label105.TabIndex = 325
        Me.Label105.Text = "２"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(567, 479)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(8, 12)
        Me.Label106.TabIndex = 326
        Me.Label106.Text = "２"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(636, 581)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(8, 12)
        Me.Label107.TabIndex = 327
        Me.Label107.Text = "２"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(636, 553)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(8, 12)
        Me.Label108.TabIndex = 328
        Me.Label108.Text = "２"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(450, 417)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(234, 36)
        Me.Label109.TabIndex = 329
        Me.Label109.Text = "分散共分散行列の対角要素σ　σ　　につい" & _
            "て"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(619, 429)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 8)
        Me.Label110.TabIndex = 330
        Me.Label110.Text = "11"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(641, 429)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 8)
        Me.Label111.TabIndex = 331
        Me.Label111.Text = "22"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(644, 413)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(8, 10)
        Me.Label112.TabIndex = 332
        Me.Label112.Text = "2"
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(619, 412)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(8, 12)
        Me.Label113.TabIndex = 333
        Me.Label113.Text = "2"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(8, 180)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(68, 16)
        Me.Label114.TabIndex = 334
        Me.Label114.Text = "自然共役"
        Me.Label114.Visible = False
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(20, 566)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(8, 8)
        Me.Label115.TabIndex = 335
        Me.Label115.Text = "1"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(20, 624)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(8, 10)
        Me.Label116.TabIndex = 336
        Me.Label116.Text = "2"
        '
        'ButtonReSet
        '
        Me.ButtonReSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReSet.Location = New System.Drawing.Point(0, 118)
        Me.ButtonReSet.Name = "ButtonReSet"
        Me.ButtonReSet.Size = New System.Drawing.Size(104, 23)
        Me.ButtonReSet.TabIndex = 337
        Me.ButtonReSet.Text = "初期値にもどす"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(341, 64)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(8, 8)
        Me.Label117.TabIndex = 338
        Me.Label117.Text = "1"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(368, 64)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(10, 8)
        Me.Label118.TabIndex = 339
        Me.Label118.Text = "2"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(680, 16)
        Me.HScrollBar2.Maximum = 909
        Me.HScrollBar2.Minimum = -900
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar2.TabIndex = 528
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(450, 18)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(222, 16)
        Me.Label119.TabIndex = 527
        Me.Label119.Text = "平均の選択範囲をずらす"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 529
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(129, 552)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(16, 6)
        Me.Label120.TabIndex = 530
        Me.Label120.Text = "―"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(128, 608)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 6)
        Me.Label121.TabIndex = 531
        Me.Label121.Text = "―"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 532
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
        'Form15
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 681)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.ButtonReSet)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Labelhehowa2)
        Me.Controls.Add(Me.Labelhehowa)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Labelkansokuheikin2)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.LabelmaeHeikin2)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.LabeljizenShaku2)
        Me.Controls.Add(Me.LabeljizenJiyu2)
        Me.Controls.Add(Me.LabeljizenShaku1)
        Me.Controls.Add(Me.LabeljizenJiyu1)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.heihouwaBar2)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.jizenpro2)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.jizenpro1)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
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
        Me.Controls.Add(Me.LabelJigoshaku2)
        Me.Controls.Add(Me.LabelJigojiyudo2)
        Me.Controls.Add(Me.LabelJigoshaku1)
        Me.Controls.Add(Me.LabelJigojiyudo1)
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
        Me.Controls.Add(Me.Labelmaeshak2)
        Me.Controls.Add(Me.Labelmaeshak)
        Me.Controls.Add(Me.yokoScaleBar)
        Me.Controls.Add(Me.maeshakuBar2)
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
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label86)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 728)
        Me.Name = "Form15"
        Me.ShowInTaskbar = False
        Me.Text = "二変量正規母集団の分散共分散行列の対角要素の周辺事後確率分布を推測する"
        CType(Me.maeshakuBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
